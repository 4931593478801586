Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' Point of sale, the till's secondary dialogs and its reports: the price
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
            Assert.Equal(Format(20.88, "c"), venta.txtTotal.Text)
            PuntoVentaTests.Modales(Sub() venta.btnGuardar.PerformClick(), PuntoVentaTests.Cobrando(Nothing))
        End Using
        Assert.Equal(20.88, CDbl(pv.Leer("SELECT Total FROM Facturas WHERE idTipoDocumento = @p0", idTipoDocumento)), 2)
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
                Assert.Equal(Format(23.2, "c"), venta.txtTotal.Text)

                PuntoVentaTests.Modales(dobleClic, editando("3"))
                Assert.Equal(3.0, CDbl(venta.dgDetalle.Rows(0).Cells("clCantidad").Value))
                Assert.Equal(Format(34.8, "c"), venta.txtTotal.Text)
            End Using
        Finally
            DatosUsuario.PtoVentaPrecio = permiso
        End Try
    End Sub

    <Fact>
    Public Sub AlEditarLaCantidadDeUnPaqueteLosComponentesDelSiguientePaqueteSeQuedan()
        Dim idTipoDocumento, otro As Integer
        Dim paqueteA As String = pv.Sembrar(idTipoDocumento), paqueteB As String = pv.Sembrar(otro), hijo As String = pv.Sembrar(otro)
        pv.Leer("INSERT INTO ProductoPaquete (idProducto, idProductoHijo, Cantidad) SELECT P.idProducto, H.idProducto, 1 FROM Productos P, Productos H " &
                "WHERE P.Identificador IN (@p0, @p1) AND H.Identificador = @p2", paqueteA, paqueteB, hijo)
        Dim permiso As String = DatosUsuario.PtoVentaPrecio
        DatosUsuario.PtoVentaPrecio = "1"
        Try
            Using caja As New frmContenedorPuntoVenta
                caja.Show()
                Application.DoEvents()
                Dim venta As frmPuntodeVenta = caja.VentaActiva
                venta.cbTipoDocumento.SelectedValue = idTipoDocumento
                Agregar(venta, paqueteA, "1")
                Agregar(venta, paqueteB, "1")
                PuntoVentaTests.Modales(Sub() Evento(venta, "dgDetalle_CellContentDoubleClick", New DataGridViewCellEventArgs(venta.dgDetalle.Columns("clCantidad").Index, 0)),
                    PuntoVentaTests.Con(Of frmEditarArticuloPuntoVenta)(Sub(d)
                                                                          d.txtCantidad.Text = "2"
                                                                          d.btnAceptar.PerformClick()
                                                                      End Sub))
                Dim renglones = Function() venta.dgDetalle.Rows.Cast(Of DataGridViewRow)().Select(Function(r) $"{r.Cells("clIdentificador").Value} {CDbl(r.Cells("clCantidad").Value)}").ToArray()
                Assert.Equal({paqueteA & " 2", hijo & " 2", paqueteB & " 1", hijo & " 1"}, renglones())
                venta.dgDetalle.CurrentCell = venta.dgDetalle.Rows(0).Cells("clCantidad")
                GetType(frmPuntodeVenta).GetMethod("dgDetalle_KeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(venta, {venta.dgDetalle, New KeyPressEventArgs("-"c)})
                Assert.Equal({paqueteA & " 1", hijo & " 1", paqueteB & " 1", hijo & " 1"}, renglones())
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
            ' Its first search takes the type named "Ticket", which these tests' types are not: its message is closed.
            Dialogos.Cerrando(Sub()
                                  reporte.Show()
                                  Application.DoEvents()
                              End Sub)
            reporte.cbTipoDocumento.SelectedValue = idTipoDocumento
            Assert.Empty(Dialogos.Cerrando(Sub() reporte.btnBuscar.PerformClick()))
            Assert.Equal(2, reporte.dgFacturas.Rows.Count)
            reporte.txtFolioInicial.Text = folio
            Assert.Empty(Dialogos.Cerrando(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().Single()
            Assert.Equal(idFactura, CInt(fila.Cells("idFactura").Value))
            Assert.Equal(Format(0, "c"), reporte.txtTotal.Text)
            fila.Selected = True
            Assert.Equal(Format(23.2, "c"), reporte.txtTotal.Text)

            Dim impresos As New List(Of Object)
            PuntoVentaTests.Modales(Sub() reporte.btnImprimir.PerformClick(),
                PuntoVentaTests.Con(Of frmImprimirReporteVentasPeriodo)(
                    Sub(i) impresos.AddRange(Vista(i.crVentasPeriodo).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("idFactura").Value))))
            Assert.Equal({CObj(idFactura)}, impresos.Select(Function(x) CObj(CInt(x))).ToArray())
        Finally
            reporte.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnCobroDelTicketDesdeLaCajaSaleEnElReporteDeCobrosDelPuntoDeVenta()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim idFactura As Integer = pv.VenderTicket(idTipoDocumento, codigo, "2")
        Dim folio As String = CStr(pv.Leer("SELECT Folio FROM Facturas WHERE idFactura = @p0", idFactura))
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            PuntoVentaTests.Modales(Sub() venta.btnImprimir.PerformClick(),
                PuntoVentaTests.Con(Of frmPuntoVentareimprimir)(
                    Sub(r)
                        r.txtBuscar.Text = folio
                        r.dgDocumentos.CurrentCell = r.dgDocumentos.Rows.Cast(Of DataGridViewRow)().
                            Single(Function(x) CInt(x.Cells("idFactura").Value) = idFactura).Cells("Folio")
                        r.btnAceptar.PerformClick()
                    End Sub))
            PuntoVentaTests.Modales(Sub() venta.btnCobros.PerformClick(),
                PuntoVentaTests.Con(Of frmCobros)(
                    Sub(c)
                        c.txtImporte.Text = "5"
                        c.btnGuardar.PerformClick()
                    End Sub))
        End Using
        Assert.Equal(idFactura, CInt(pv.Leer("SELECT idNotaVenta FROM Cobros WHERE idFactura = @p0 AND Cantidad = 5", idFactura)))

        Dim reporte As frmReporteCobrosPuntoVenta = jalviTo.My.MyProject.Forms.frmReporteCobrosPuntoVenta
        Try
            Dialogos.Cerrando(Sub()
                                  reporte.Show()
                                  Application.DoEvents()
                              End Sub)
            reporte.cbTipoDocumento.SelectedValue = idTipoDocumento
            Assert.Empty(Dialogos.Cerrando(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = reporte.dgCobros.Rows.Cast(Of DataGridViewRow)().Single()
            Assert.Equal(idFactura, CInt(fila.Cells("idFactura").Value))
            Assert.Equal(5.0, CDbl(fila.Cells("Cantidad").Value))
            Dim impresos As New List(Of Object)
            PuntoVentaTests.Modales(Sub() reporte.btnImprimir.PerformClick(),
                PuntoVentaTests.Con(Of frmImprimirReporteCobros)(
                    Sub(i) impresos.AddRange(Vista(i.crCobros).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Cantidad").Value))))
            Assert.Equal({5.0}, impresos.Select(Function(x) CDbl(x)).ToArray())
        Finally
            reporte.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ElReporteDeRecargasMuestraLosMovimientosDelDiaDeLaCuenta()
        Dim carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "jalvito-recargas-" & Guid.NewGuid().ToString("N"))
        Dim puerto As Integer = Programa.PuertoLibre()
        Dim dll As String = GetType(CajaTests).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().
            First(Function(a) a.Key = "RecargasStandIn").Value
        Dim ajustes = jalviTo.My.MySettings.Default
        Dim url As Object = ajustes("RecargasURL")
        Using servidor As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {puerto} ""{carpeta}""") With {.UseShellExecute = False})
            Try
                Programa.EsperarPuerto(puerto, servidor)
                ajustes("RecargasURL") = $"http://127.0.0.1:{puerto}/app/api/"
                ' A new service knows no account: the company's earlier registration is dropped, so it registers again.
                Using cn As New SqlClient.SqlConnection(StringConeccionTAyServicios)
                    Using cmd As New SqlClient.SqlCommand("DELETE FROM SERVICIOS_Configuracion", cn)
                        cn.Open()
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
                Dim filas As New List(Of String)
                Using cuenta As New frmRecargas
                    cuenta.Show()
                    Application.DoEvents()
                    PuntoVentaTests.Modales(Sub() cuenta.btnRegistrar.PerformClick(),
                        PuntoVentaTests.Con(Of frmRecargasRegistro)(
                            Sub(r)
                                r.txtNombre.Text = "Ana"
                                r.txtApellidos.Text = "Pérez"
                                r.txteMail.Text = "ana@tienda.example"
                                r.txtTelefono.Text = "5512345678"
                                r.btnRegistrarCuenta.PerformClick()
                            End Sub))
                    cuenta.cbBolsa.SelectedIndex = 0
                    cuenta.txtImporte.Text = "80"
                    Assert.Empty(PuntoVentaTests.Modales(Sub() cuenta.btnAbonar.PerformClick(), PuntoVentaTests.Todos()))
                    Dim reporte = PuntoVentaTests.Modales(Sub() cuenta.btnReporte.PerformClick(),
                        PuntoVentaTests.Con(Of frmRecargasReporte)(
                            Sub(r)
                                Try
                                    r.cbBolsa.SelectedValue = "1"
                                    r.btnBuscar.PerformClick()
                                    filas.AddRange(r.dgRecargaReporte.Rows.Cast(Of DataGridViewRow)().
                                        Select(Function(x) $"{x.Cells("clCarrier").Value} {x.Cells("clAbono").Value} {x.Cells("clSaldoFinal").Value}"))
                                Catch ex As Exception
                                    filas.Add(ex.Message)
                                Finally
                                    r.Close()
                                End Try
                            End Sub))
                    Assert.True(filas.Count = 1, String.Join(" | ", reporte.Concat(filas)))
                End Using
                Assert.Matches("^Abono 80(\.00?)? 80(\.00?)?$", filas.Single())
            Finally
                ajustes("RecargasURL") = url
                servidor.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UnProductoDeRecargaSeCapturaEnSuCatalogoUnaVezYLaCajaLoOfrece()
        Dim carrier As String = CatalogosTests.Unico("Carrier ")
        Dim avisos As List(Of String)
        Using cuenta As New frmRecargas
            cuenta.Show()
            Application.DoEvents()
            avisos = PuntoVentaTests.Modales(Sub() cuenta.btnProductos.PerformClick(),
                PuntoVentaTests.Con(Of frmRecargasProductos)(
                    Sub(p)
                        For vez As Integer = 1 To 2
                            p.cbBolsa.SelectedValue = "1"
                            p.cbCarrier.Text = carrier
                            p.txtCodigo.Text = "R100"
                            p.txtDescripcion.Text = "Recarga 100"
                            p.txtPrecio.Text = "100"
                            p.btnGuardar.PerformClick()
                        Next
                    End Sub))
        End Using
        Assert.Equal({"Código de producto existe."}, avisos.Skip(1))
        Using captura As New frmRecargasCaptura
            captura.Show()
            Application.DoEvents()
            captura.cbBolsa.SelectedValue = "1"
            Dim fila As DataGridViewRow = captura.dgProductos.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("Carrier").Value) = carrier)
            Assert.Equal(100D, CDec(fila.Cells("Precio").Value))
        End Using
    End Sub

    <Fact>
    Public Sub ElAdministradorDelComanderoCargaYCambiaLosPermisosDeUnMesero()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim mesero = Function(nombre As String, admin As Integer) CInt(pv.Leer("INSERT INTO RestaurantMeseros (Nombre, Estatus, PuedeCobrar, PuedeImprimirCuenta, Administrador, EditarArticulo, EliminarArticulo) " &
                                                                         "VALUES (@p0, 'A', 0, 1, @p1, 0, 0); SELECT CAST(SCOPE_IDENTITY() AS int)", nombre, admin))
        Dim idAdmin As Integer = mesero("Jefe " & n, 1)
        Dim idMesero As Integer = mesero("Mesero " & n, 0)
        fnDatosMesero(idAdmin)
        Dim cargados As String = ""
        Using mesas As New frmZonasMesas(idAdmin, "Jefe " & n)
            mesas.Show()
            Application.DoEvents()
            Assert.True(mesas.btnMasOpciones.Visible)
            PuntoVentaTests.Modales(Sub() mesas.btnMasOpciones.PerformClick(),
                PuntoVentaTests.Todos(
                    PuntoVentaTests.Con(Of frmMasOpciones)(
                        Sub(o)
                            o.cbMesero.SelectedValue = idMesero
                            o.btnPermisos.PerformClick()
                        End Sub),
                    PuntoVentaTests.Con(Of frmMeserosPermisos)(
                        Sub(p)
                            cargados = $"{p.cbPuedeCobrar.Text} {p.cbPuedeImprimirCuenta.Text} {p.cbAdministrador.Text}"
                            p.cbPuedeCobrar.SelectedValue = "1"
                            p.cbEliminarArticulo.SelectedValue = "1"
                            p.btnGuardarMenu.PerformClick()
                        End Sub)))
        End Using
        Assert.Equal("No Si No", cargados)
        Assert.Equal(1, CInt(pv.Leer("SELECT PuedeCobrar FROM RestaurantMeseros WHERE idMesero = @p0", idMesero)))
        Assert.Equal(1, CInt(pv.Leer("SELECT EliminarArticulo FROM RestaurantMeseros WHERE idMesero = @p0", idMesero)))
        Assert.Equal(0, CInt(pv.Leer("SELECT EditarArticulo FROM RestaurantMeseros WHERE idMesero = @p0", idMesero)))
        Assert.Equal("1", DatosMesero.Administrador)
    End Sub

    <Fact>
    Public Sub UnaComandaLlevaLaNotaDelPlatilloYSuModificadorSinPrecio()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim idModificador As Integer = CInt(pv.Leer("SELECT idProducto FROM Productos WHERE Identificador = @p0", pv.Sembrar(idTipoDocumento)))
        pv.Leer("INSERT INTO RestaurantModificadores (idProducto) VALUES (@p0)", idModificador)
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim nuevo = Function(sql As String, valores As Object()) CInt(pv.Leer(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", valores))
        Dim idZona As Integer = nuevo("INSERT INTO RestaurantZonaMesas (Nombre, Estatus) VALUES (@p0, 'A')", {"Patio " & n})
        Dim idMesero As Integer = nuevo("INSERT INTO RestaurantMeseros (Nombre, Estatus, PuedeCobrar, PuedeImprimirCuenta, Administrador, EditarArticulo, EliminarArticulo) VALUES (@p0, 'A', 1, 1, 0, 0, 0)", {"Mesero " & n})
        Dim idMesa As Integer = nuevo("INSERT INTO RestaurantMesas (Nombre, Estatus, idZona, cantidadPersonas) VALUES (@p0, 'A', @p1, 0)", {"Mesa " & n, idZona})
        Dim boton = Function(panel As Control, tag As Integer) panel.Controls.OfType(Of Button)().Single(Function(b) CInt(b.Tag) = tag)
        fnDatosMesero(idMesero)
        Using mesas As New frmZonasMesas(idMesero, "Mesero " & n)
            mesas.Show()
            Application.DoEvents()
            boton(mesas.panelZonas, idZona).PerformClick()
            boton(mesas.panelMesas, idMesa).PerformClick()
            PuntoVentaTests.Modales(Sub() mesas.btnComanda.PerformClick(),
                PuntoVentaTests.Todos(
                    PuntoVentaTests.Con(Of frmCantidadPersonas)(Sub(p) p.btnAceptar.PerformClick()),
                    PuntoVentaTests.Con(Of frmComandero)(
                        Sub(c)
                            c.txtBuscar.Text = codigo
                            c.txtCantidad.Text = "3"
                            c.btnAgregar.PerformClick()
                            c.dgComanda.CurrentCell = c.dgComanda.Rows(0).Cells("clCantidad")
                            c.btnObservaciones.PerformClick()
                            c.btnModificadores.PerformClick()
                            c.btnEnviar.PerformClick()
                        End Sub),
                    PuntoVentaTests.Con(Of frmRestaurantObservaciones)(
                        Sub(o)
                            o.txtReferencia.Text = "SIN HIELO"
                            o.btnCerrar.PerformClick()
                        End Sub),
                    PuntoVentaTests.Con(Of frmRestaurantModificador)(Sub(m) boton(m.panelProductos, idModificador).PerformClick())))
        End Using
        Dim idCuenta As Integer = CInt(pv.Leer("SELECT idCuenta FROM RestaurantCuenta WHERE idMesa = @p0 AND Estatus = 'A'", idMesa))
        Assert.Equal("SIN HIELO", CStr(pv.Leer("SELECT Observaciones FROM RestaurantComanda WHERE idCuenta = @p0 AND idProducto <> @p1", idCuenta, idModificador)))
        Assert.Equal(0.0, CDbl(pv.Leer("SELECT PrecioFinal FROM RestaurantComanda WHERE idCuenta = @p0 AND idProducto = @p1", idCuenta, idModificador)))
        Assert.Equal(34.8, CDbl(pv.Leer("SELECT Total FROM RestaurantCuenta WHERE idCuenta = @p0", idCuenta)), 2)
    End Sub

    <Fact>
    Public Sub UnProductoConLotesSeVendePorLoteYSoloConLaCantidadCompleta()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim idProducto As Integer = CInt(pv.Leer("SELECT idProducto FROM Productos WHERE Identificador = @p0", codigo))
        Dim loteA As String = "LA" & codigo, loteB As String = "LB" & codigo
        pv.Leer("INSERT INTO ProductosDetalle (idProducto, ACTIVO, Lote, ExistenciaDetalle, Caducidad) VALUES (@p0, 1, @p1, 5, '20300101'), (@p0, 1, @p2, 5, '20300101')", idProducto, loteA, loteB)
        Dim dialogos As List(Of String)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            venta.txtIdentificador.Text = codigo
            Evento(venta, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)))
            venta.txtCantidad.Text = "3"
            dialogos = PuntoVentaTests.Modales(Sub() venta.btnAgregar.PerformClick(),
                PuntoVentaTests.Con(Of frmPuntoVentaDetalleLote)(
                    Sub(l)
                        l.txtIdentificador.Text = loteA
                        l.txtCantidad.Text = "2"
                        l.btnGuardar.PerformClick()
                        l.btnCerrar.PerformClick()
                        l.txtIdentificador.Text = loteB
                        l.txtCantidad.Text = "1"
                        l.btnGuardar.PerformClick()
                        l.btnCerrar.PerformClick()
                    End Sub))
            PuntoVentaTests.Modales(Sub() venta.btnGuardar.PerformClick(), PuntoVentaTests.Cobrando(Nothing))
        End Using
        Assert.Contains("No coinciden las cantidades ", dialogos)
        Assert.Equal(3.0, CDbl(pv.Leer("SELECT ExistenciaDetalle FROM ProductosDetalle WHERE Lote = @p0", loteA)))
        Assert.Equal(4.0, CDbl(pv.Leer("SELECT ExistenciaDetalle FROM ProductosDetalle WHERE Lote = @p0", loteB)))
        Assert.Equal(17.0, CDbl(pv.Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", idProducto)))
    End Sub

    <Fact>
    Public Sub UnLoteSeTomaDelProductoVendidoAunqueOtroProductoTengaElMismoLote()
        Dim idTipoDocumento, otro As Integer
        Dim ajeno As String = pv.Sembrar(otro), codigo As String = pv.Sembrar(idTipoDocumento)
        Dim lote As String = "L" & codigo
        For Each producto As String In {ajeno, codigo}
            pv.Leer("INSERT INTO ProductosDetalle (idProducto, ACTIVO, Lote, ExistenciaDetalle, Caducidad) SELECT idProducto, 1, @p1, 5, '20300101' FROM Productos WHERE Identificador = @p0", producto, lote)
        Next
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            venta.txtIdentificador.Text = codigo
            Evento(venta, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)))
            venta.txtCantidad.Text = "2"
            PuntoVentaTests.Modales(Sub() venta.btnAgregar.PerformClick(),
                PuntoVentaTests.Con(Of frmPuntoVentaDetalleLote)(
                    Sub(l)
                        l.txtIdentificador.Text = lote
                        l.txtCantidad.Text = "2"
                        l.btnGuardar.PerformClick()
                        l.btnCerrar.PerformClick()
                    End Sub))
            PuntoVentaTests.Modales(Sub() venta.btnGuardar.PerformClick(), PuntoVentaTests.Cobrando(Nothing))
        End Using
        Dim existencia = Function(producto As String) CDbl(pv.Leer("SELECT D.ExistenciaDetalle FROM ProductosDetalle D, Productos P WHERE D.idProducto = P.idProducto AND P.Identificador = @p0", producto))
        Assert.Equal({5.0, 3.0}, {existencia(ajeno), existencia(codigo)})
    End Sub

    <Fact>
    Public Sub LasSeriesVendidasQuedanInactivasConSuTicket()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim idProducto As Integer = CInt(pv.Leer("SELECT idProducto FROM Productos WHERE Identificador = @p0", codigo))
        Dim series As String() = {"S1" & codigo, "S2" & codigo, "S3" & codigo}
        For Each serie As String In series
            pv.Leer("INSERT INTO ProductosDetalle (idProducto, ACTIVO, Serie, FechaCapturaSerie) VALUES (@p0, 1, @p1, GETDATE())", idProducto, serie)
        Next
        Dim idFactura As Integer
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            venta.txtIdentificador.Text = codigo
            Evento(venta, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)))
            venta.txtCantidad.Text = "2"
            PuntoVentaTests.Modales(Sub() venta.btnAgregar.PerformClick(),
                PuntoVentaTests.Con(Of frmPuntoVentaDetalleSerie)(
                    Sub(d)
                        For Each serie As String In series.Take(2)
                            d.txtIdentificador.Text = serie
                            d.btnGuardar.PerformClick()
                        Next
                        d.btnCerrar.PerformClick()
                    End Sub))
            PuntoVentaTests.Modales(Sub() venta.btnGuardar.PerformClick(), PuntoVentaTests.Cobrando(Nothing))
            idFactura = CInt(pv.Leer("SELECT idFactura FROM Facturas WHERE idTipoDocumento = @p0", idTipoDocumento))
        End Using
        Dim estado = Function(serie As String) $"{pv.Leer("SELECT ACTIVO FROM ProductosDetalle WHERE Serie = @p0", serie)} {pv.Leer("SELECT ISNULL(idFactura,0) FROM ProductosDetalle WHERE Serie = @p0", serie)}"
        Assert.Equal({$"0 {idFactura}", $"0 {idFactura}", "1 0"}, series.Select(estado).ToArray())
    End Sub

    <Fact>
    Public Sub UnaSerieYaVendidaNoSeVendeOtraVez()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim serie As String = "SV" & codigo
        pv.Leer("INSERT INTO ProductosDetalle (idProducto, ACTIVO, Serie, FechaCapturaSerie) SELECT idProducto, 0, @p1, GETDATE() FROM Productos WHERE Identificador = @p0", codigo, serie)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            venta.txtIdentificador.Text = codigo
            Evento(venta, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)))
            venta.txtCantidad.Text = "1"
            PuntoVentaTests.Modales(Sub() venta.btnAgregar.PerformClick(),
                PuntoVentaTests.Con(Of frmPuntoVentaDetalleSerie)(
                    Sub(d)
                        d.txtIdentificador.Text = serie
                        d.btnGuardar.PerformClick()
                        d.btnCerrar.PerformClick()
                    End Sub))
            PuntoVentaTests.Modales(Sub() venta.btnGuardar.PerformClick(), PuntoVentaTests.Cobrando(Nothing))
        End Using
        Assert.Equal(0, CInt(pv.Leer("SELECT ISNULL(idFactura,0) FROM ProductosDetalle WHERE Serie = @p0", serie)))
    End Sub

    <Fact>
    Public Sub LaSerieDeUnProductoRepetidoSeSumaASuRenglonYNoAlUltimo()
        Dim idTipoDocumento, otroTipo As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim otro As String = pv.Sembrar(otroTipo)
        Dim idProducto As Integer = CInt(pv.Leer("SELECT idProducto FROM Productos WHERE Identificador = @p0", codigo))
        Dim series As String() = {"S1" & codigo, "S2" & codigo}
        Dim ids As New List(Of String)
        For Each serie As String In series
            ids.Add(CStr(pv.Leer("INSERT INTO ProductosDetalle (idProducto, ACTIVO, Serie, FechaCapturaSerie) VALUES (@p0, 1, @p1, GETDATE()); SELECT CAST(SCOPE_IDENTITY() AS int)", idProducto, serie)))
        Next
        Dim sumar As String = ContaConfiguracion.SumarProductosIguales
        ContaConfiguracion.SumarProductosIguales = "1"
        Try
            Using caja As New frmContenedorPuntoVenta
                caja.Show()
                Application.DoEvents()
                Dim venta As frmPuntodeVenta = caja.VentaActiva
                venta.cbTipoDocumento.SelectedValue = idTipoDocumento
                Dim conSerie = Sub(serie As String)
                                   venta.txtIdentificador.Text = codigo
                                   Evento(venta, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)))
                                   venta.txtCantidad.Text = "1"
                                   PuntoVentaTests.Modales(Sub() venta.btnAgregar.PerformClick(),
                                       PuntoVentaTests.Con(Of frmPuntoVentaDetalleSerie)(Sub(d)
                                                                                             d.txtIdentificador.Text = serie
                                                                                             d.btnGuardar.PerformClick()
                                                                                             d.btnCerrar.PerformClick()
                                                                                         End Sub))
                               End Sub
                conSerie(series(0))
                Agregar(venta, otro, "1")
                conSerie(series(1))
                Assert.Equal(2, venta.dgDetalle.Rows.Count)
                Assert.Equal(2.0, CDbl(venta.dgDetalle.Rows(0).Cells("clCantidad").Value))
                Assert.Equal("(" & String.Join(",", ids) & ")", CStr(venta.dgDetalle.Rows(0).Cells("clidProductoSeries").Value))
                Assert.Equal("", CStr(venta.dgDetalle.Rows(1).Cells("clidProductoSeries").Value))
            End Using
        Finally
            ContaConfiguracion.SumarProductosIguales = sumar
        End Try
    End Sub

    ''' <summary>Answers an InputBox with the text.</summary>
    Private Shared Function Respondiendo(ByVal texto As String) As Func(Of Form, Boolean)
        Return Function(f)
                   Dim caja As TextBox = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                   If caja Is Nothing Then Return False
                   f.BeginInvoke(Sub()
                                     caja.Text = texto
                                     f.DialogResult = DialogResult.OK
                                 End Sub)
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub ElMeseroEntraAlComanderoConSuNumeroYUnNumeroDesconocidoSeRechaza()
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim idMesero As Integer = CInt(pv.Leer("INSERT INTO RestaurantMeseros (Nombre, Estatus, PuedeCobrar, PuedeImprimirCuenta, Administrador, EditarArticulo, EliminarArticulo) " &
                                               "VALUES (@p0, 'A', 0, 0, 0, 0, 0); SELECT CAST(SCOPE_IDENTITY() AS int)", "Mesero " & n))
        Dim restaurante As String = CStr(pv.Leer("SELECT ISNULL(ModuloRestaurante,'0') FROM CONTA_Configuracion WHERE idEmpresa = 1"))
        pv.Leer("UPDATE CONTA_Configuracion SET ModuloRestaurante = '1' WHERE idEmpresa = 1")
        ' The user is given the Punto de venta menu (tag 7) and its Comandero item (tag 78).
        Dim usuario As Integer = idUsuario
        Dim dados As New List(Of Integer)
        For Each tag As Integer In {7, 78}
            If CInt(pv.Leer("SELECT COUNT(*) FROM UsuarioPermisos WHERE idUsuario = @p0 AND tagMenu = @p1", usuario, tag)) = 0 Then
                pv.Leer("INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@p0, @p1)", usuario, tag)
                dados.Add(tag)
            End If
        Next
        Try
            Using principal As frmPrincipal = InicioTests.AbrirPrincipal("a", "a")
                Assert.Equal(Telerik.WinControls.ElementVisibility.Visible, principal.rmenuComandero.Visibility)
                Assert.Contains("Mesero no existe.", PuntoVentaTests.Modales(Sub() InicioTests.Anfitrion(CType(principal.rmenuPrincipal, MenuStrip).Items, "rmenuComandero").PerformClick(), Respondiendo("999999")))
                Dim mesas As String = Nothing
                PuntoVentaTests.Modales(Sub() InicioTests.Anfitrion(CType(principal.rmenuPrincipal, MenuStrip).Items, "rmenuComandero").PerformClick(),
                    PuntoVentaTests.Todos(Respondiendo(CStr(idMesero)),
                                          PuntoVentaTests.Con(Of frmZonasMesas)(Sub(z) mesas = $"{z.btnMasOpciones.Visible} {z.btnCerrarCuenta.Visible}")))
                Assert.Equal("False False", mesas)
                Assert.Equal(CStr(idMesero), CStr(DatosMesero.idMesero))
            End Using
        Finally
            pv.Leer("UPDATE CONTA_Configuracion SET ModuloRestaurante = @p0 WHERE idEmpresa = 1", restaurante)
            ContaConfiguracion.ModuloRestaurante = restaurante
            For Each tag As Integer In dados
                pv.Leer("DELETE FROM UsuarioPermisos WHERE idUsuario = @p0 AND tagMenu = @p1", usuario, tag)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub UnMeseroSinPermisoNoEditaNiEliminaLoEnviadoYConElPermisoLoCancela()
        Dim idTipoDocumento As Integer
        Dim idProducto As Integer = CInt(pv.Leer("SELECT idProducto FROM Productos WHERE Identificador = @p0", pv.Sembrar(idTipoDocumento)))
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim nuevo = Function(sql As String, valores As Object()) CInt(pv.Leer(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", valores))
        Dim idZona As Integer = nuevo("INSERT INTO RestaurantZonaMesas (Nombre, Estatus) VALUES (@p0, 'A')", {"Terraza " & n})
        Dim idMesero As Integer = nuevo("INSERT INTO RestaurantMeseros (Nombre, Estatus, PuedeCobrar, PuedeImprimirCuenta, Administrador, EditarArticulo, EliminarArticulo) VALUES (@p0, 'A', 0, 0, 0, 0, 0)", {"Mesero " & n})
        Dim idMesa As Integer = nuevo("INSERT INTO RestaurantMesas (Nombre, Estatus, idZona, cantidadPersonas) VALUES (@p0, 'A', @p1, 2)", {"Mesa " & n, idZona})
        Dim idCuenta As Integer = nuevo("INSERT INTO RestaurantCuenta (Estatus, idMesa, idFactura, Fecha, NumeroCuenta, Total, idMesero, NombreTicket, idUsuario) VALUES ('A', @p0, 0, GETDATE(), '', 20, @p1, '', 1)", {idMesa, idMesero})
        Dim idComanda As Integer = nuevo("INSERT INTO RestaurantComanda (idCuenta, Estatus, idProducto, Cantidad, PrecioFinal, Observaciones) VALUES (@p0, 'A', @p1, 2, 10, '')", {idCuenta, idProducto})
        Dim boton = Function(panel As Control, tag As Integer) panel.Controls.OfType(Of Button)().Single(Function(b) CInt(b.Tag) = tag)
        ' The waiter opens the table's comanda and, on its sent line, presses Editar and Eliminar (or Eliminar and Enviar).
        Dim comanda = Function(botones As Func(Of frmComandero, Telerik.WinControls.UI.RadButton())) As List(Of String)
                          fnDatosMesero(idMesero)
                          Using mesas As New frmZonasMesas(idMesero, "Mesero " & n)
                              mesas.Show()
                              Application.DoEvents()
                              boton(mesas.panelZonas, idZona).PerformClick()
                              boton(mesas.panelMesas, idMesa).PerformClick()
                              Return PuntoVentaTests.Modales(Sub() mesas.btnComanda.PerformClick(),
                                  PuntoVentaTests.Con(Of frmComandero)(
                                      Sub(c)
                                          c.dgComanda.CurrentCell = c.dgComanda.Rows(0).Cells("clCantidad")
                                          For Each b As Telerik.WinControls.UI.RadButton In botones(c)
                                              b.PerformClick()
                                          Next
                                          If c.Visible Then c.btnCerrar.PerformClick()
                                      End Sub))
                          End Using
                      End Function
        Dim negados As List(Of String) = comanda(Function(c) {c.btnEditar, c.btnEliminar})
        Assert.Contains("No tiene permiso para editar artículos enviados.", negados)
        Assert.Contains("No tiene permiso para eliminar artículos enviados.", negados)
        Assert.Equal("A", CStr(pv.Leer("SELECT Estatus FROM RestaurantComanda WHERE idComanda = @p0", idComanda)))
        pv.Leer("UPDATE RestaurantMeseros SET EliminarArticulo = 1 WHERE idMesero = @p0", idMesero)
        comanda(Function(c) {c.btnEliminar, c.btnEnviar})
        Assert.Equal("C", CStr(pv.Leer("SELECT Estatus FROM RestaurantComanda WHERE idComanda = @p0", idComanda)))
        Assert.Equal(0.0, CDbl(pv.Leer("SELECT Total FROM RestaurantCuenta WHERE idCuenta = @p0", idCuenta)))
    End Sub

    <Fact>
    Public Sub LasOperacionesDeCajaDelDiaSeImprimen()
        Dim idTipoDocumento As Integer
        pv.Sembrar(idTipoDocumento)
        Dim concepto As String = "Retiro " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim impresos As New List(Of String)
        Using frm As New frmOperacionesCaja
            frm.Show()
            Application.DoEvents()
            frm.cbOperacion.SelectedIndex = frm.cbOperacion.FindStringExact("Retiro de efectivo")
            frm.txtConcepto.Text = concepto
            frm.txtImporte.Text = "42.50"
            Assert.Empty(PuntoVentaTests.Modales(Sub() frm.btnGuardar.PerformClick(), PuntoVentaTests.Todos()))
            PuntoVentaTests.Modales(Sub() frm.btnImprimir.PerformClick(),
                PuntoVentaTests.Con(Of frmImprimirOperacionesCaja)(
                    Sub(i) impresos.AddRange(Vista(i.crPedidoCliente).Rows.Cast(Of DataGridViewRow)().
                        Where(Function(r) CStr(r.Cells("NotaVenta").Value) = concepto).
                        Select(Function(r) $"{r.Cells("Operacion").Value} {CDbl(r.Cells("ImporteNeto").Value)}"))))
        End Using
        Assert.Equal({"Retiro de efectivo -42.5"}, impresos.ToArray())
    End Sub

    <Fact>
    Public Sub UnProductoConTallasSeVendePorTallaYColorYSoloConLaCantidadCompleta()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim idProducto As Integer = CInt(pv.Leer("SELECT idProducto FROM Productos WHERE Identificador = @p0", codigo))
        Dim nuevo = Function(talla As String) CInt(pv.Leer("INSERT INTO ProductosTallaColor (idProducto, idTalla, idColor, ExistenciaTallaColor) VALUES (@p0, @p1, 'Rojo', 5); SELECT CAST(SCOPE_IDENTITY() AS int)", idProducto, talla))
        Dim chica As Integer = nuevo("CH"), mediana As Integer = nuevo("M")
        Dim dialogos As List(Of String)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            venta.txtIdentificador.Text = codigo
            Evento(venta, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)))
            venta.txtCantidad.Text = "3"
            dialogos = PuntoVentaTests.Modales(Sub() venta.btnAgregar.PerformClick(),
                PuntoVentaTests.Con(Of frmPuntoVentaDetalleTalla)(
                    Sub(t)
                        t.dgDocumentos.Rows(0).Cells("Cantidad").Value = 2
                        t.btnAceptar.PerformClick()
                        t.dgDocumentos.Rows(1).Cells("Cantidad").Value = 1
                        t.btnAceptar.PerformClick()
                    End Sub))
            PuntoVentaTests.Modales(Sub() venta.btnGuardar.PerformClick(), PuntoVentaTests.Cobrando(Nothing))
        End Using
        Assert.Contains("No coinciden las cantidades ", dialogos)
        Dim existencia = Function(id As Integer) CDbl(pv.Leer("SELECT ExistenciaTallaColor FROM ProductosTallaColor WHERE idProductoTallaColor = @p0", id))
        Assert.Equal({3.0, 4.0}, {existencia(chica), existencia(mediana)})
        Assert.Equal(17.0, CDbl(pv.Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", idProducto)))
    End Sub

    <Fact>
    Public Sub LaCuentaDelTicketEnCursoSeImprimeConSusRenglones()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            Agregar(venta, codigo, "2")
            Dim idTicket As Integer = CInt(venta.txtidTicketPendiente.Text)
            Assert.Equal(2.0, CDbl(pv.Leer("SELECT Cantidad FROM TicketPendienteDetalle WHERE idTicketPendiente = @p0", idTicket)))
            ' F10: frmImprimirCuentaTicket reads the account (SPCuentaTicket) and prints it without a dialog; the
            ' till skips it for the RFC AAA010101AAA, the test company's, so another is set meanwhile.
            Dim rfc As String = DatosEmpresa.RFC
            DatosEmpresa.RFC = "BBB010101BBB"
            Try
                ' The print form closes itself in its Load; under Mono it may still be seen for a moment, but no message.
                Assert.All(PuntoVentaTests.Modales(Sub() Evento(venta, "frmPuntodeVenta_KeyUp", New KeyEventArgs(Keys.F10)), PuntoVentaTests.Todos()), Sub(t) Assert.Equal("Imprimir cuenta", t))
            Finally
                DatosEmpresa.RFC = rfc
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UnComplementoSeCobraEnLaCuentaAlPrecioDeSuProducto()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim idComplemento As Integer = CInt(pv.Leer("SELECT idProducto FROM Productos WHERE Identificador = @p0", pv.Sembrar(idTipoDocumento)))
        pv.Leer("INSERT INTO RestaurantComplementos (idProducto) VALUES (@p0)", idComplemento)
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim nuevo = Function(sql As String, valores As Object()) CInt(pv.Leer(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", valores))
        Dim idZona As Integer = nuevo("INSERT INTO RestaurantZonaMesas (Nombre, Estatus) VALUES (@p0, 'A')", {"Terraza " & n})
        Dim idMesero As Integer = nuevo("INSERT INTO RestaurantMeseros (Nombre, Estatus, PuedeCobrar, PuedeImprimirCuenta, Administrador, EditarArticulo, EliminarArticulo) VALUES (@p0, 'A', 1, 1, 0, 0, 0)", {"Mesero " & n})
        Dim idMesa As Integer = nuevo("INSERT INTO RestaurantMesas (Nombre, Estatus, idZona, cantidadPersonas) VALUES (@p0, 'A', @p1, 0)", {"Mesa " & n, idZona})
        Dim boton = Function(panel As Control, tag As Integer) panel.Controls.OfType(Of Button)().Single(Function(b) CInt(b.Tag) = tag)
        fnDatosMesero(idMesero)
        Using mesas As New frmZonasMesas(idMesero, "Mesero " & n)
            mesas.Show()
            Application.DoEvents()
            boton(mesas.panelZonas, idZona).PerformClick()
            boton(mesas.panelMesas, idMesa).PerformClick()
            PuntoVentaTests.Modales(Sub() mesas.btnComanda.PerformClick(),
                PuntoVentaTests.Todos(
                    PuntoVentaTests.Con(Of frmCantidadPersonas)(Sub(p) p.btnAceptar.PerformClick()),
                    PuntoVentaTests.Con(Of frmComandero)(
                        Sub(c)
                            c.txtBuscar.Text = codigo
                            c.txtCantidad.Text = "2"
                            c.btnAgregar.PerformClick()
                            c.dgComanda.CurrentCell = c.dgComanda.Rows(0).Cells("clCantidad")
                            c.btnComplementos.PerformClick()
                            c.btnEnviar.PerformClick()
                        End Sub),
                    PuntoVentaTests.Con(Of frmRestaurantComplemento)(Sub(m) boton(m.panelProductos, idComplemento).PerformClick())))
        End Using
        Dim idCuenta As Integer = CInt(pv.Leer("SELECT idCuenta FROM RestaurantCuenta WHERE idMesa = @p0 AND Estatus = 'A'", idMesa))
        Assert.Equal(11.6, CDbl(pv.Leer("SELECT PrecioFinal FROM RestaurantComanda WHERE idCuenta = @p0 AND idProducto = @p1", idCuenta, idComplemento)), 2)
        Assert.Equal(34.8, CDbl(pv.Leer("SELECT Total FROM RestaurantCuenta WHERE idCuenta = @p0", idCuenta)), 2)
    End Sub

    <Fact>
    Public Sub UnSimilarSustituyeAlProductoDelRenglonConSuPrecio()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim idProducto As Integer = CInt(pv.Leer("SELECT idProducto FROM Productos WHERE Identificador = @p0", codigo))
        Dim idSimilar As Integer = CInt(pv.Leer("SELECT idProducto FROM Productos WHERE Identificador = @p0", pv.Sembrar(idTipoDocumento)))
        pv.Leer("UPDATE Productos SET Precio = 20, PrecioConIVA = 23.2 WHERE idProducto = @p0", idSimilar)
        pv.Leer("INSERT INTO ProductoSimilar (idProducto, idProductoSimilarHijo) VALUES (@p0, @p1)", idProducto, idSimilar)
        Dim dialogos As List(Of String)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            Agregar(venta, codigo, "2")
            venta.dgDetalle.CurrentCell = venta.dgDetalle.Rows(0).Cells("clProducto")
            dialogos = PuntoVentaTests.Modales(Sub() venta.btnSimilares.PerformClick(),
                PuntoVentaTests.Con(Of frmPuntoVentaProductoSimilares)(
                    Sub(f)
                        f.btnAgregar.PerformClick()
                        f.dgProductoSimilar.Rows(0).Selected = True
                        f.btnAgregar.PerformClick()
                    End Sub))
            Assert.Equal(1, venta.dgDetalle.Rows.Count)
            Assert.Equal(idSimilar, CInt(venta.dgDetalle.Rows(0).Cells("clidProducto").Value))
            Assert.Equal(2.0, CDbl(venta.dgDetalle.Rows(0).Cells("clCantidad").Value))
            Assert.Equal(46.4, CDbl(venta.dgDetalle.Rows(0).Cells("clTotal").Value), 2)
        End Using
        Assert.Contains("Debe seleccionar un similar.", dialogos)
    End Sub

    <Fact>
    Public Sub LasPestanasDeLaCajaTomanSusNombresSoloConUnoPorPestana()
        Dim idTipoDocumento As Integer
        pv.Sembrar(idTipoDocumento)
        pv.Leer("DELETE FROM NombrePestanaPuntoventa")
        Dim antes As String = ContaConfiguracion.CantidadTickets
        Dim dialogos As List(Of String)
        Dim pestanas As String()
        Try
            ContaConfiguracion.CantidadTickets = "2"
            Using caja As New frmContenedorPuntoVenta
                caja.Show()
                Application.DoEvents()
                dialogos = PuntoVentaTests.Modales(Sub() caja.btnNombres.PerformClick(),
                    PuntoVentaTests.Con(Of frmNombrePestanaPuntoventa)(
                        Sub(f)
                            For Each nombre As String In {"Mostrador", "Barra"}
                                f.btnLimpiar.PerformClick()
                                f.txtNombrePestanaPuntoventa.Text = nombre
                                f.btnGuardar.PerformClick()
                                f.btnCerrar.PerformClick()
                            Next
                        End Sub))
                pestanas = caja.tabVentas.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray()
            End Using
        Finally
            ContaConfiguracion.CantidadTickets = antes
            pv.Leer("DELETE FROM NombrePestanaPuntoventa")
        End Try
        Assert.Contains("Debe capturar un nombre para cada pestaña. Son 2", dialogos)
        Assert.Equal({"Mostrador", "Barra"}, pestanas)
    End Sub

    <Fact>
    Public Sub ElConteoDeBilletesSumaLasDenominacionesYSeGuarda()
        Dim idTipoDocumento As Integer
        pv.Sembrar(idTipoDocumento)
        Dim total As String
        Using billetes As New Billetes
            billetes.Show()
            Application.DoEvents()
            billetes.txt1000.Text = "2"
            billetes.txt50.Text = "3"
            billetes.txtc50.Text = "3"
            billetes.btnImprimir.PerformClick()
            total = billetes.txtTotal.Text
        End Using
        Assert.Equal(Format(2151.5D, "$#,####.00"), total)
        Assert.Equal(2000.0, CDbl(pv.Leer("SELECT TOP 1 MilTotal FROM Billetes ORDER BY idBillete DESC")))
        Assert.Equal(1.5, CDbl(pv.Leer("SELECT TOP 1 [50CtvTotal] FROM Billetes ORDER BY idBillete DESC")))
    End Sub

    <Fact>
    Public Sub LimpiarElConteoDeBilletesPoneElTotalEnCero()
        Dim idTipoDocumento As Integer
        pv.Sembrar(idTipoDocumento)
        Dim totales As String()
        Using billetes As New Billetes
            billetes.Show()
            Application.DoEvents()
            billetes.txt500.Text = "4"
            billetes.btnImprimir.PerformClick()
            Dim contado As String = billetes.txtTotal.Text
            billetes.btnLimpiar.PerformClick()
            Dim limpio As String = billetes.txtTotal.Text
            billetes.btnGuardar.PerformClick()
            totales = {contado, limpio, billetes.txtTotal.Text}
        End Using
        Assert.Equal({Format(2000D, "$#,####.00"), Format(0D, "$#,####.00"), Format(0D, "$#,####.00")}, totales)
    End Sub

    <Fact>
    Public Sub F1EnLaCajaAbreLaAyudaDeSusTeclas()
        Dim idTipoDocumento As Integer
        pv.Sembrar(idTipoDocumento)
        Dim ayuda As String = ""
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            PuntoVentaTests.Modales(Sub() Evento(caja.VentaActiva, "frmPuntodeVenta_KeyUp", New KeyEventArgs(Keys.F1)),
                PuntoVentaTests.Con(Of frmAyudaPuntoVenta)(
                    Sub(a)
                        ayuda = a.txtAyuda.Text
                        a.btnCerrar.PerformClick()
                    End Sub))
        End Using
        Assert.Contains("F3      Verificador de precios", ayuda)
    End Sub

End Class
