Imports System.Data.SqlClient
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' Purchases and inventory: a purchase saved, paid, found and cancelled through frmCompras
''' and its helper forms; transfers, physical counts and mass price changes; and the rules they rest on.
''' </summary>
<Collection("Programa")>
Public Class ComprasInventariosTests
    Implements IDisposable

    Private ReadOnly programa As Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ''' <summary>The rows one test works on: two warehouses, a supplier, a family and one product in each warehouse.</summary>
    Private Class Datos
        Public idAlmacen1, idAlmacen2, idProveedor, idFamilia, idProducto1, idProducto2, idTipoDocumento As Integer
        Public RFC, Identificador As String
    End Class

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
        ' The program's start (frmPrincipal) works in es-MX: dates are read as dd/MM/yyyy.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-MX")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    Private Function Id(ByVal sql As String, ParamArray valores As Object()) As Integer
        Dim parametros As New List(Of SqlParameter)
        For i As Integer = 0 To valores.Length - 1
            parametros.Add(New SqlParameter("@p" & i, valores(i)))
        Next
        Return CInt(programa.Valor(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", parametros.ToArray()))
    End Function

    Private Function Leer(ByVal sql As String, ParamArray valores As Object()) As Object
        Dim parametros As New List(Of SqlParameter)
        For i As Integer = 0 To valores.Length - 1
            parametros.Add(New SqlParameter("@p" & i, valores(i)))
        Next
        Return programa.Valor(sql, parametros.ToArray())
    End Function

    ''' <summary>Catalog rows a new install lacks, made once; then this test's own rows with unique names.</summary>
    Private Function Sembrar() As Datos
        Leer("IF NOT EXISTS (SELECT 1 FROM CONTA_Configuracion WHERE idEmpresa = 1) INSERT INTO CONTA_Configuracion (idEmpresa, CantidadCaracteresBusqueda, PermiteVentaNegativos, SumarProductosIguales, MostrarPreciosConImpuestos) VALUES (1,'3','0','1','0')")
        Leer("IF NOT EXISTS (SELECT 1 FROM EmpresaImpuestos WHERE idEmpresa = 1) INSERT INTO EmpresaImpuestos (idEmpresa, IVA) VALUES (1, 16)")
        Leer("IF NOT EXISTS (SELECT 1 FROM FormaPago33 WHERE ClaveFormaPago = '01') INSERT INTO FormaPago33 (ClaveFormaPago, FormaPago) VALUES ('01','Efectivo')")
        Leer("IF NOT EXISTS (SELECT 1 FROM MetodoPago33 WHERE ClaveMetodoPago = 'PUE') INSERT INTO MetodoPago33 (ClaveMetodoPago, MetodoPago) VALUES ('PUE','Pago en una sola exhibición')")
        Leer("IF NOT EXISTS (SELECT 1 FROM UnidadMedida WHERE ClaveUnidadMedida = 'H87') INSERT INTO UnidadMedida (UnidadMedida, ClaveUnidadMedida) VALUES ('Pieza','H87')")
        fnDatosEmpresa(1)
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim d As New Datos
        d.RFC = "P" & Chr(65 + CInt("&H" & n.Substring(0, 2)) Mod 26) & Chr(65 + CInt("&H" & n.Substring(2, 2)) Mod 26) & "010101" & n.Substring(4, 3)
        d.Identificador = "T" & n
        d.idTipoDocumento = Id("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0,'ingreso',1)", "Compra " & n)
        Leer("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1,@p0,'C',1,0,'A')", d.idTipoDocumento)
        d.idAlmacen1 = Id("INSERT INTO Almacenes (Almacen, idEmpresa) VALUES (@p0,1)", "Matriz " & n)
        d.idAlmacen2 = Id("INSERT INTO Almacenes (Almacen, idEmpresa) VALUES (@p0,1)", "Sucursal " & n)
        d.idFamilia = Id("INSERT INTO TipoProducto (Descripcion, TipoProducto, idEmpresa) VALUES (@p0,@p0,1)", "Familia " & n)
        d.idProveedor = Id("INSERT INTO Proveedor (idEmpresa, Nombre, RFC, CodigoProveedor) VALUES (1,@p0,@p1,@p2)", "Proveedor " & n, d.RFC, n)
        Dim unidad As Integer = CInt(Leer("SELECT MIN(idUnidadMedida) FROM UnidadMedida WHERE ClaveUnidadMedida = 'H87'"))
        Const producto As String = "INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, PrecioConIVA, PrecioCompra, Existencia, Maximo, Minimo, idUnidadMedida, AplicaIVA, idAlmacen, Estatus, idTipoProducto) VALUES (1,@p0,@p1,10,11.6,5,0,1000,0,@p2,1,@p3,'A',@p4)"
        d.idProducto1 = Id(producto, "Tornillo " & n, d.Identificador, unidad, d.idAlmacen1, d.idFamilia)
        d.idProducto2 = Id(producto, "Tornillo " & n, d.Identificador, unidad, d.idAlmacen2, d.idFamilia)
        Return d
    End Function

    ''' <summary>Runs a form's own handler for a key, as typing it into the control does.</summary>
    Friend Shared Sub Tecla(ByVal form As Form, ByVal handler As String, ByVal tecla As Char)
        form.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).
            Invoke(form, New Object() {form, New KeyPressEventArgs(tecla)})
    End Sub

    ''' <summary>A purchase of 10 pieces at 6 with the header and one line filled as a user does, not yet saved.</summary>
    Private Function NuevaCompra(ByVal d As Datos, ByVal folio As String, Optional ByVal conFormaPago As Boolean = True) As frmCompras
        Dim c As New frmCompras
        c.Show()
        Application.DoEvents()
        Dim mensajes = Dialogos.Cerrando(Sub()
                                             c.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                                             c.cbAlmacen.SelectedValue = d.idAlmacen1
                                             If conFormaPago Then c.cbFormaPago.SelectedValue = "01"
                                             c.cbMetodoPago.SelectedValue = "PUE"
                                             c.txtCodigoProveedor.Text = d.RFC
                                             Tecla(c, "txtCodigoProveedor_KeyPress", ChrW(13))
                                             c.txtFolio.Text = folio
                                             c.txtIdentificador.Text = d.Identificador
                                             c.btnBuscarProducto.PerformClick()
                                             c.txtCantidad.Text = "10"
                                             c.txtPrecio.Text = "6"
                                             c.btnAgregar.PerformClick()
                                         End Sub)
        Assert.Empty(mensajes)
        Return c
    End Function

    <Fact>
    Public Sub UnaCompraGuardadaSubeLaExistenciaYSePaga()
        Dim d As Datos = Sembrar()
        Using c As frmCompras = NuevaCompra(d, "A100")
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
            Assert.NotEqual("", c.txtidCompra.Text)
            Dim idCompra As Integer = CInt(c.txtidCompra.Text)
            Assert.Equal(69.6, CDbl(Leer("SELECT Total FROM Compras WHERE idCompra = @p0", idCompra)), 2)
            Assert.Equal(10.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto1)))
            Assert.Equal(0.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto2)))
            Assert.Equal(1, CInt(Leer("SELECT COUNT(*) FROM ComprasDetalle WHERE idCompra = @p0 AND Cantidad = 10", idCompra)))

            Using p As New frmPagos(c.lblNombreProveedor.Text, c.txtidCompra.Text, c.txtTotal.Text, d.RFC)
                p.Show()
                Application.DoEvents()
                Assert.Equal("69.60", p.txtCantidad.Text)
                p.cbFormaPago.SelectedValue = "01"
                p.txtCantidad.Text = "20"
                Dialogos.Cerrando(Sub() p.btnGuardar.PerformClick())
                p.txtCantidad.Text = "50"
                Dialogos.Cerrando(Sub() p.btnGuardar.PerformClick())
                Assert.Equal(20.0, CDbl(Leer("SELECT SUM(cantidad) FROM Pagos WHERE idCompra = @p0", idCompra)))
                Assert.EndsWith("Saldo: " & Format(49.6, "c"), p.lblTotal.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub UnaCompraSinFormaDePagoOConFolioRepetidoSeRechaza()
        Dim d As Datos = Sembrar()
        ' The payment form left as the screen opens it, on a new install's default.
        Using c As frmCompras = NuevaCompra(d, "B200", conFormaPago:=False)
            Dim mensajes = Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
            Assert.Contains(mensajes, Function(m) m.StartsWith("Información incompleta."))
            Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM Compras WHERE idProveedor = @p0", d.idProveedor)))
            c.cbFormaPago.SelectedValue = "01"
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
        End Using
        Using c As frmCompras = NuevaCompra(d, "B200")
            Dim mensajes = Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
            Assert.Contains(mensajes, Function(m) m.StartsWith("ERROR"))
            Assert.Equal(1, CInt(Leer("SELECT COUNT(*) FROM Compras WHERE idProveedor = @p0", d.idProveedor)))
            Assert.Equal(10.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto1)))
        End Using
    End Sub

    <Fact>
    Public Sub UnaCompraBuscadaSeCancelaYDevuelveLaExistencia()
        Dim d As Datos = Sembrar()
        Using c As frmCompras = NuevaCompra(d, "C300")
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
            Dim idCompra As Integer = CInt(c.txtidCompra.Text)
            c.LimpiaTodo()
            Using b As New frmBuscarCompra(c)
                b.Show()
                b.txtBuscar.Text = d.RFC
                b.btnBuscar.PerformClick()
                b.btnAceptar.PerformClick()
            End Using
            Assert.Equal(CStr(idCompra), c.txtidCompra.Text)
            Assert.Equal(1, c.dgDetalle.RowCount)
            Respuestas.Aceptando(Sub() c.btnEliminar.PerformClick())
            Assert.Equal("C", CStr(Leer("SELECT Estatus FROM Compras WHERE idCompra = @p0", idCompra)))
            Assert.Equal(0.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto1)))
        End Using
    End Sub

    <Fact>
    Public Sub UnaCompraPagadaNoSeCancela()
        Dim d As Datos = Sembrar()
        Using c As frmCompras = NuevaCompra(d, "D400")
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
            Dim idCompra As Integer = CInt(c.txtidCompra.Text)
            Leer("INSERT INTO Pagos (cantidad, idCompra, Fecha, FechaPago, idUsuario, idFormaPago) VALUES (10, @p0, GETDATE(), GETDATE(), 1, '01')", idCompra)
            Respuestas.Aceptando(Sub() c.btnEliminar.PerformClick())
            Assert.NotEqual("C", CStr(Leer("SELECT ISNULL(Estatus,'') FROM Compras WHERE idCompra = @p0", idCompra)))
            Assert.Equal(10.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto1)))
        End Using
    End Sub

    <Fact>
    Public Sub UnaCompraGuardadaSeModificaConElFolioDeTextoDelProveedor()
        Dim d As Datos = Sembrar()
        Using c As frmCompras = NuevaCompra(d, "F-E9D25")
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
            c.txtObservaciones.Text = "Revisada"
            Assert.Contains(Mensajes.Atendiendo(Sub() c.btnGuardar.PerformClick()), Function(m) m.EndsWith("modificada correctamente."))
            Assert.Equal("Revisada", CStr(Leer("SELECT Observaciones FROM Compras WHERE idCompra = @p0", CInt(c.txtidCompra.Text))))
        End Using
    End Sub

    <Fact>
    Public Sub ElKardexDaLaCompraUnaVezLaVentaComoSalidaYLaTransferenciaEnAmbosAlmacenes()
        Dim d As Datos = Sembrar()
        Using c As frmCompras = NuevaCompra(d, "K750")
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
        End Using
        ' A ticket of 6 through the till, cancelled, then sold again (each keeps its time to the second, so a second apart);
        ' then the other 4 go to the second warehouse.
        Using pos As New PuntoVentaTests(programa)
            Dim idTicket As Integer
            pos.Sembrar(idTicket)
            Threading.Thread.Sleep(1000)
            Dim idFactura As Integer = pos.VenderTicket(idTicket, d.Identificador, "6")
            Threading.Thread.Sleep(1000)
            pos.CancelarTicket(idFactura)
            Threading.Thread.Sleep(1000)
            pos.VenderTicket(idTicket, d.Identificador, "6")
        End Using
        Using t As New frmTransferenciasAlmacen
            t.Show()
            Application.DoEvents()
            t.cbAlmacenOrigen.SelectedValue = d.idAlmacen1
            t.cbAlmacenDestino.SelectedValue = d.idAlmacen2
            t.txtIdentificador.Text = d.Identificador
            t.txtCantidad.Text = "4"
            t.btnAgregar.PerformClick()
            Dialogos.Cerrando(Sub() t.btnGuardar.PerformClick())
        End Using
        Using k As New frmImprimirReporteInventariosInventarioKardex
            k.Show()
            Application.DoEvents()
            Dim filas = k.crKardex.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow)()
            ' Each product's running balance, row by row as the report lists them, ends at its stock.
            Dim saldos = Function(id As Integer)
                             Dim saldo As Double = 0
                             Dim lista As New List(Of Double)
                             For Each r In filas.Where(Function(f) CInt(f.Cells("idProducto").Value) = id)
                                 saldo += CDbl(r.Cells("Entrada").Value) - CDbl(r.Cells("Salida").Value)
                                 lista.Add(saldo)
                             Next
                             Return lista
                         End Function
            Assert.Equal({10.0, 4.0, 10.0, 4.0, 0.0}, saldos(d.idProducto1))
            Assert.Equal({4.0}, saldos(d.idProducto2))
            Assert.Equal({0.0, 4.0}, {d.idProducto1, d.idProducto2}.Select(Function(p) CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", p))))
        End Using
    End Sub

    <Fact>
    Public Sub UnaTransferenciaMueveExistenciaEntreAlmacenesSinPasarDeLaExistencia()
        Dim d As Datos = Sembrar()
        Leer("UPDATE Productos SET Existencia = 10 WHERE idProducto = @p0", d.idProducto1)
        Using t As New frmTransferenciasAlmacen
            t.Show()
            Application.DoEvents()
            t.cbAlmacenOrigen.SelectedValue = d.idAlmacen1
            t.cbAlmacenDestino.SelectedValue = d.idAlmacen2
            t.txtIdentificador.Text = d.Identificador
            t.txtCantidad.Text = "11"
            Dialogos.Cerrando(Sub() t.btnAgregar.PerformClick())
            Assert.Equal(0, t.dgDetalle.RowCount)
            t.txtCantidad.Text = "4"
            t.btnAgregar.PerformClick()
            Dialogos.Cerrando(Sub() t.btnGuardar.PerformClick())
            Dim impreso As New List(Of String)
            Respuestas.Aceptando(Sub() t.btnImprimir.PerformClick(), Sub(f) impreso.AddRange(Visor(f, "Cantidad")))
            Assert.Equal({4.0}, impreso.Select(Function(c) CDbl(c)))
        End Using
        Assert.Equal(6.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto1)))
        Assert.Equal(4.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto2)))
        Assert.Equal(1, CInt(Leer("SELECT COUNT(*) FROM Transferencias WHERE idAlmacenOrigen = @p0 AND idAlmacenDestino = @p1", d.idAlmacen1, d.idAlmacen2)))
    End Sub

    <Fact>
    Public Sub ElInventarioFisicoAjustaLaExistenciaAlConteo()
        Dim d As Datos = Sembrar()
        Leer("UPDATE Productos SET Existencia = 8 WHERE idProducto = @p0", d.idProducto1)
        Using f As New frmInventarioFisico
            f.Show()
            Application.DoEvents()
            f.cbAlmacen.SelectedValue = d.idAlmacen1
            f.cbFamilia.SelectedValue = d.idFamilia
            f.btnBuscar.PerformClick()
            Dim t As DataTable = CType(f.dgProductos.DataSource, DataTable)
            Assert.Equal(1, t.Rows.Count)
            t.Rows(0)("Conteo") = "5"
            Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
        End Using
        Assert.Equal(5.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto1)))
        Assert.Equal(3.0, CDbl(Leer("SELECT Cantidad FROM AjusteExistencias WHERE idProducto = @p0 AND Operacion = -1", d.idProducto1)))
    End Sub

    <Fact>
    Public Sub LaActualizacionMasivaSubeLosPreciosDeLaFamilia()
        Dim d As Datos = Sembrar()
        Using f As New frmActualizacionMasivaPrecios
            f.Show()
            Application.DoEvents()
            f.cbFamilia.SelectedValue = d.idFamilia
            f.txtPorcentaje.Text = "10"
            Respuestas.Aceptando(Sub() f.btnGuardar.PerformClick())
        End Using
        Assert.Equal(11.0, CDbl(Leer("SELECT Precio FROM Productos WHERE idProducto = @p0", d.idProducto1)), 2)
        Assert.Equal(12.76, CDbl(Leer("SELECT PrecioConIVA FROM Productos WHERE idProducto = @p0", d.idProducto1)), 2)
    End Sub

    <Fact>
    Public Sub UnaCompraSeLeeDelXMLQueEscribeLaFacturacion()
        Dim d As Datos = Sembrar()
        Dim folio As String = "X" & d.Identificador
        Dim archivo As String = IO.Path.Combine(IO.Path.GetTempPath(), folio & ".xml")
        Dim cfdi As New Comprobante With {.Version = "3.3", .Folio = folio, .Fecha = Now, .FormaPago = "01", .FormaPagoSpecified = True,
            .MetodoPago = "PUE", .MetodoPagoSpecified = True, .SubTotal = "30.00", .Total = "34.80", .Moneda = "MXN", .LugarExpedicion = "45079",
            .TipoDeComprobante = [Enum].Parse(GetType(c_TipoDeComprobante), "I")}
        cfdi.Emisor = New ComprobanteEmisor With {.Rfc = d.RFC, .Nombre = "Proveedor", .RegimenFiscal = "601"}
        cfdi.Receptor = New ComprobanteReceptor With {.Rfc = "AAA010101AAA", .UsoCFDI = "G01"}
        Dim traslado As New ComprobanteConceptoImpuestosTraslado With {.Base = 30, .Impuesto = "002", .TasaOCuota = 0.16D, .TasaOCuotaSpecified = True, .Importe = 4.8D, .ImporteSpecified = True}
        cfdi.Conceptos = {New ComprobanteConcepto With {.ClaveProdServ = "31161500", .NoIdentificacion = d.Identificador, .Cantidad = 3, .ClaveUnidad = "H87",
            .Descripcion = "Tornillo", .ValorUnitario = 10, .Importe = 30, .Impuestos = New ComprobanteConceptoImpuestos With {.Traslados = {traslado}}}}
        cfdi.Impuestos = New ComprobanteImpuestos With {.TotalImpuestosTrasladados = 4.8D, .TotalImpuestosTrasladadosSpecified = True,
            .Traslados = {New ComprobanteImpuestosTraslado With {.Impuesto = "002", .TasaOCuota = 0.16D, .Importe = 4.8D}}}
        Dim prefijos As New Xml.Serialization.XmlSerializerNamespaces()
        prefijos.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
        Using writer As New IO.StreamWriter(archivo)
            Dim serializador As New Xml.Serialization.XmlSerializer(GetType(Comprobante))
            serializador.Serialize(writer, cfdi, prefijos)
        End Using

        Using c As New frmCompras
            c.Show()
            Application.DoEvents()
            c.cbTipoDocumento.SelectedValue = d.idTipoDocumento
            c.cbAlmacen.SelectedValue = d.idAlmacen1
            ' What btnLeerXML does after its two dialogs: the rule "1" (lines by NoIdentificacion) and the chosen file.
            c.LeerXML = 1
            c.OpenFileDialog1.FileName = archivo
            Dialogos.Cerrando(Sub()
                                                 Dim prov As TProveedor = GetType(frmCompras).GetMethod("LeerXMLVersion33", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {archivo})
                                                 c.txtCodigoProveedor.Text = prov.RFC
                                                 c.arrDatosProveedor = c.fnDatosProveedor(prov.RFC)
                                             End Sub)
            Assert.Equal(folio, c.txtFolio.Text)
            Assert.Equal(1, c.dgDetalle.RowCount)
            Assert.Equal(34.8, CDbl(c.txtTotal.Text), 2)
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
        End Using
        Assert.Equal(34.8, CDbl(Leer("SELECT Total FROM Compras WHERE folio = @p0 AND idProveedor = @p1", folio, d.idProveedor)), 2)
        Assert.Equal(3.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto1)))
    End Sub

    <Fact>
    Public Sub UnaOrdenDeCompraSeGuardaSeVuelveACargarYSeEnviaPorCorreo()
        Dim d As Datos = Sembrar()
        Dim o As frmOrdenCompra = jalviTo.My.MyProject.Forms.frmOrdenCompra
        o.Show()
        Application.DoEvents()
        Try
            Dialogos.Cerrando(Sub()
                              o.cbAlmacen.SelectedValue = d.idAlmacen1
                              o.txtCodigoProveedor.Text = d.RFC
                              o.arrDatosProveedor = o.fnDatosProveedor(d.idProveedor)
                              o.txtIdentificador.Text = d.Identificador
                              o.btnBuscarProducto.PerformClick()
                              o.txtCantidad.Text = "3"
                              o.btnAgregar.PerformClick()
                              o.btnGuardar.PerformClick()
                          End Sub)
            Assert.NotEqual("", o.txtidPedido.Text)
            Dim idPedido As Integer = CInt(o.txtidPedido.Text)
            Assert.Equal(3.0, CDbl(Leer("SELECT Cantidad FROM PedidosDetalle WHERE idPedido = @p0", idPedido)))
            Dim total As String = o.txtTotal.Text
            o.LimpiaTodo()
            Using b As New frmBuscarOrdenCompra
                b.Show()
                Application.DoEvents()
                Dim fila As DataGridViewRow = b.dgPedidos.Rows.Cast(Of DataGridViewRow)().First(Function(f) CInt(f.Cells("idPedido").Value) = idPedido)
                b.dgPedidos.CurrentCell = fila.Cells("NumeroPedido")
                b.btnAceptar.PerformClick()
            End Using
            Assert.Equal(CStr(idPedido), o.txtidPedido.Text)
            Assert.Equal(1, o.dgDetalle.RowCount)
            Assert.Equal(total, o.txtTotal.Text)
            Dim pdf As String = o.txtRutaPDF.Text.Replace("\", "/")
            If IO.File.Exists(pdf) Then IO.File.Delete(pdf)
            Dialogos.Cerrando(Sub() o.btnImprimir.PerformClick())
            Assert.True(IO.File.Exists(pdf), pdf)
            ' Mailed to the supplier with its PDF, through the company's mail (the SMTP stand-in).
            Dim eml As String = Correo(Sub() Respuestas.Aceptando(Sub() o.btnMail.PerformClick(),
                                                                  Sub(f)
                                                                      Dim m As frmMailOrdenesCompra = CType(f, frmMailOrdenesCompra)
                                                                      m.txtEmail.Text = "compras@proveedor.example"
                                                                      m.btnEnviar.PerformClick()
                                                                  End Sub))
            Assert.Contains("compras@proveedor.example", eml)
            Assert.Contains(IO.Path.GetFileName(pdf), eml)
        Finally
            o.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnaOrdenDeCompraConPreciosConImpuestosYIEPSFraccionarioConservaElPrecioDeCompra()
        Dim d As Datos = Sembrar()
        Leer("UPDATE Productos SET PorcientoIEPS = 26.5 WHERE idProducto = @p0", d.idProducto1)
        Dim antes As String = ContaConfiguracion.MostrarPreciosConImpuestos
        ContaConfiguracion.MostrarPreciosConImpuestos = "1"
        Dim o As New frmOrdenCompra
        o.Show()
        Application.DoEvents()
        Try
            Dialogos.Cerrando(Sub()
                                  o.cbAlmacen.SelectedValue = d.idAlmacen1
                                  o.txtCodigoProveedor.Text = d.RFC
                                  o.arrDatosProveedor = o.fnDatosProveedor(d.idProveedor)
                                  o.txtIdentificador.Text = d.Identificador
                                  o.btnBuscarProducto.PerformClick()
                                  o.txtCantidad.Text = "1"
                                  o.btnAgregar.PerformClick()
                              End Sub)
            ' The purchase price 5 grossed up at IEPS 26.5% and IVA 16% is 7.34, and the line nets it back to 5.
            Assert.Equal(5.0, CDbl(o.dgDetalle.Rows(0).Cells("clPrecio").Value), 2)
        Finally
            ContaConfiguracion.MostrarPreciosConImpuestos = antes
            o.Close()
        End Try
    End Sub

    ''' <summary>Runs an action with the company's mail pointed at the SMTP stand-in; returns the message it sent.</summary>
    Private Function Correo(ByVal action As Action) As String
        Dim carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "jalvito-correo-" & Guid.NewGuid().ToString("N"))
        Dim puerto As Integer = Programa.PuertoLibre()
        Dim dll As String = GetType(Programa).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().First(Function(a) a.Key = "SmtpStandIn").Value
        Using servidor As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {puerto} ""{carpeta}""") With {.UseShellExecute = False})
            Try
                Programa.EsperarPuerto(puerto, servidor)
                Leer("DELETE FROM EmpresaMail WHERE idEmpresa = 1; INSERT INTO EmpresaMail (idEmpresa, DireccionCorreo, SMTPHost, SMTPPort, Usuario, Contrasena, HabilitarSSL) VALUES (1, 'compras@empresa.example', '127.0.0.1', @p0, 'u', 'c', 0)", CStr(puerto))
                fnDatosEmpresaMail(1)
                action()
                Return IO.File.ReadAllText(IO.Directory.GetFiles(carpeta, "*.eml").Single())
            Finally
                servidor.Kill()
                servidor.WaitForExit()
                If IO.Directory.Exists(carpeta) Then IO.Directory.Delete(carpeta, True)
                Leer("DELETE FROM EmpresaMail WHERE idEmpresa = 1")
                fnDatosEmpresaMail(1)
            End Try
        End Using
    End Function

    <Fact>
    Public Sub LasComprasPorPagarSePaganJuntasYCambianDeTipoDeGasto()
        Dim d As Datos = Sembrar()
        Dim ids As New List(Of Integer)
        For Each folio As String In {"E500", "E501"}
            Using c As frmCompras = NuevaCompra(d, folio)
                Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
                ids.Add(CInt(c.txtidCompra.Text))
            End Using
        Next
        ' The user may record payments (frmUsuarios' "Capturar cobros y pagos").
        Leer("UPDATE Usuarios SET CapturaPagosCobros = 1 WHERE idUsuario = @p0", idUsuario)
        CargarDatosUsuario(idUsuario)
        Dim idTipoGasto As Integer = Id("INSERT INTO TipoGasto (TipoGasto) VALUES (@p0)", "Gasto " & d.Identificador)
        Using r As New frmReporteComprasPorPagar
            r.Show()
            Application.DoEvents()
            r.btnBuscar.PerformClick()
            Dim filas = r.dgComprasPagar.Rows.Cast(Of DataGridViewRow)().Where(Function(f) CStr(f.Cells("RFC").Value) = d.RFC).ToList()
            Assert.Equal(2, filas.Count)
            Assert.All(filas, Sub(f) Assert.Equal(69.6, CDbl(f.Cells("Saldo").Value), 2))
            Dim impreso As New List(Of String)
            Respuestas.Aceptando(Sub() r.btnImprimir.PerformClick(), Sub(f) impreso.AddRange(Visor(f, "Folio")))
            Assert.Contains("E500", impreso)
            Assert.Contains("E501", impreso)
            r.dgComprasPagar.ClearSelection()
            filas.ForEach(Sub(f) f.Selected = True)
            Respuestas.Aceptando(Sub() r.btnPagos.PerformClick(),
                                 Sub(f)
                                     Dim pagos As frmPagosMultiples = CType(f, frmPagosMultiples)
                                     pagos.cbFormaPago.SelectedValue = "01"
                                     pagos.btnGuardar.PerformClick()
                                 End Sub)
            Assert.DoesNotContain(r.dgComprasPagar.Rows.Cast(Of DataGridViewRow)(), Function(f) CStr(f.Cells("RFC").Value) = d.RFC)
        End Using
        Assert.Equal(139.2, CDbl(Leer("SELECT SUM(cantidad) FROM Pagos WHERE idCompra IN (@p0, @p1)", ids(0), ids(1))), 2)

        Using g As New frmCambiarTipoGasto("(" & ids(0) & "," & ids(1) & ")")
            g.Show()
            Application.DoEvents()
            Dialogos.Cerrando(Sub() g.btnGuardar.PerformClick())
            Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM Compras WHERE idTipoGasto = @p0", idTipoGasto)))
            g.cbTipoGasto.SelectedValue = idTipoGasto
            Dialogos.Cerrando(Sub() g.btnGuardar.PerformClick())
        End Using
        Assert.Equal(2, CInt(Leer("SELECT COUNT(*) FROM Compras WHERE idTipoGasto = @p0", idTipoGasto)))
    End Sub

    <Fact>
    Public Sub LasEtiquetasDeCodigoDeBarrasSeImprimenSoloDeUnProductoQueExiste()
        Dim d As Datos = Sembrar()
        Dim pdf As String = IO.Path.Combine(IO.Path.GetTempPath(), d.Identificador & ".pdf")
        Using f As New frmCodigoBarrasProducto
            f.Show()
            Application.DoEvents()
            f.txtIdentificador.Text = "NO" & d.Identificador
            f.txtCantidad.Text = "3"
            Dim mensajes = Dialogos.Cerrando(Sub() f.btnImprimir.PerformClick())
            Assert.NotEmpty(mensajes)
            Assert.Null(f.crCodigoBarras.ReportSource)
            f.txtIdentificador.Text = d.Identificador
            Assert.Empty(Dialogos.Cerrando(Sub() f.btnImprimir.PerformClick()))
            Assert.Equal("Tornillo " & d.Identificador.Substring(1), f.lblProducto.Text)
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = f.crCodigoBarras.ReportSource
            reporte.Export(New CrystalDecisions.Shared.ExportOptions With {
                .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile,
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat,
                .DestinationOptions = New CrystalDecisions.Shared.DiskFileDestinationOptions With {.DiskFileName = pdf}})
        End Using
        Assert.StartsWith("%PDF", IO.File.ReadAllText(pdf))
        IO.File.Delete(pdf)
    End Sub

    ''' <summary>A click on a cell of a grid's button column, as the user's click raises it.</summary>
    Private Shared Sub Pulsar(ByVal grid As DataGridView, ByVal columna As String, ByVal fila As Integer)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(grid, New Object() {New DataGridViewCellEventArgs(grid.Columns(columna).Index, fila)})
    End Sub

    <Fact>
    Public Sub UnaCompraRepartidaEnLotesYConPreciosExtrasLosGuarda()
        Dim d As Datos = Sembrar()
        Using c As frmCompras = NuevaCompra(d, "L600")
            Dim avisos = Respuestas.Aceptando(Sub() Pulsar(c.dgDetalle, "clBtnLotes", 0),
                                 Sub(f)
                                     Dim l As frmCompraLotes = CType(f, frmCompraLotes)
                                     l.dgLotes.Rows(0).Cells("clLote").Value = "A-" & d.Identificador
                                     l.dgLotes.Rows(0).Cells("clCantidadLote").Value = "4"
                                     l.btnGuardar.PerformClick()
                                     l.btnAgregar.PerformClick()
                                     l.dgLotes.Rows(1).Cells("clLote").Value = "B-" & d.Identificador
                                     l.dgLotes.Rows(1).Cells("clCaducidad").Value = "31/12/2030"
                                     l.dgLotes.Rows(1).Cells("clCantidadLote").Value = "6"
                                     l.btnGuardar.PerformClick()
                                 End Sub)
            ' Lots that do not add up to the quantity bought are refused (a message after the dialog).
            Assert.Equal(2, avisos.Count)
            Assert.Matches("^\(\d+,\d+\);\(4,6\)$", CStr(c.dgDetalle.Rows(0).Cells("clidProductoSeries").Value))
            Respuestas.Aceptando(Sub() Pulsar(c.dgDetalle, "clbtnPrecios", 0),
                                 Sub(f)
                                     Dim p As frmActualizaPreciosExtras = CType(f, frmActualizaPreciosExtras)
                                     p.dgPrecios.Rows(1).Cells("clPrecio").Value = "15"
                                     p.btnAceptar.PerformClick()
                                 End Sub)
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
            Assert.NotEqual("", c.txtidCompra.Text)
        End Using
        Assert.Equal(4.0, CDbl(Leer("SELECT ExistenciaDetalle FROM ProductosDetalle WHERE Lote = @p0 AND idProducto = @p1", "A-" & d.Identificador, d.idProducto1)))
        Assert.Equal(6.0, CDbl(Leer("SELECT ExistenciaDetalle FROM ProductosDetalle WHERE Lote = @p0 AND Caducidad = '20301231'", "B-" & d.Identificador)))
        Assert.Equal(15.0, CDbl(Leer("SELECT Precio2 FROM Productos WHERE idProducto = @p0", d.idProducto1)))
    End Sub

    <Fact>
    Public Sub LosPreciosSeCopianSoloAOtraSucursalConElMismoProducto()
        Dim d As Datos = Sembrar()
        Leer("UPDATE Productos SET Precio = 12.5, PrecioConIVA = 14.5, Precio3 = 9 WHERE idProducto IN (@p0, @p1)", d.idProducto1, d.idProducto2)
        Dim idSucursal As Integer = Id("INSERT INTO Empresa (Nombre, RFC) VALUES (@p0, @p1)", "Sucursal " & d.Identificador, d.RFC)
        Dim enSucursal As Integer = Id("INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, Estatus) VALUES (@p0, @p1, @p1, 1, 'A')", idSucursal, d.Identificador)
        Using f As New frmActualizacionPreciosSucursales
            f.Show()
            Application.DoEvents()
            f.cbSucursal.SelectedValue = 1
            Assert.NotEmpty(Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick()))
            Assert.Equal(1.0, CDbl(Leer("SELECT Precio FROM Productos WHERE idProducto = @p0", enSucursal)))
            f.cbSucursal.SelectedValue = idSucursal
            Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
            Assert.Contains(f.dgProductos.Rows.Cast(Of DataGridViewRow)(), Function(r) CInt(r.Cells("idDestino").Value) = enSucursal AndAlso CDbl(r.Cells("PrecioSucursal").Value) = 12.5)
        End Using
        Assert.Equal(14.5, CDbl(Leer("SELECT PrecioConIVA FROM Productos WHERE idProducto = @p0", enSucursal)))
        Assert.Equal(9.0, CDbl(Leer("SELECT Precio3 FROM Productos WHERE idProducto = @p0", enSucursal)))
    End Sub

    <Fact>
    Public Sub ElConteoCargadoDeUnLibroAjustaLaExistenciaDelAlmacen()
        Dim d As Datos = Sembrar()
        Leer("UPDATE Productos SET Existencia = 3 WHERE idProducto IN (@p0, @p1)", d.idProducto1, d.idProducto2)
        Dim archivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "conteo" & d.Identificador & ".xlsx")
        ' The workbook a count arrives in, written as the program writes its import templates.
        Dim excel As Object = CreateObject("Excel.Application")
        Dim libro As Object = excel.Workbooks.Add
        Dim hoja As Object = libro.Worksheets(1)
        hoja.Cells(1, 1).Value = "Identificador"
        hoja.Cells(1, 2).Value = "Conteo"
        hoja.Cells(2, 1).Value = d.Identificador
        hoja.Cells(2, 2).Value = 7
        hoja.Cells(3, 1).Value = "NO" & d.Identificador
        hoja.Cells(3, 2).Value = 1
        libro.SaveAs(archivo)
        excel.Quit()
        Using f As New frmCargarConteoInventarios
            f.Show()
            Application.DoEvents()
            Assert.NotEmpty(Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick()))
            f.cbAlmacen.SelectedValue = d.idAlmacen1
            ' What btnAbrir does after its file dialog.
            Dim datos As New DataSet
            LeerHojaExcel(archivo, ObtenerNombrePrimeraHoja(archivo), datos)
            f.dgConteo.DataSource = datos.Tables(0)
            Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
        End Using
        IO.File.Delete(archivo)
        Assert.Equal(7.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto1)))
        Assert.Equal(3.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto2)))
        Assert.Equal(4.0, CDbl(Leer("SELECT Cantidad FROM AjusteExistencias WHERE idProducto = @p0 AND Operacion = 1 AND Observaciones = 'CONTEO DE INVENTARIO'", d.idProducto1)))
    End Sub

    ''' <summary>The rows the viewer of a print form shows (its grid), and the form closed.</summary>
    <Fact>
    Public Sub UnaDevolucionAlProveedorSeImprimeComoDevolucion()
        Dim d As Datos = Sembrar()
        Leer("UPDATE TipoDocumento SET TipoComprobante = 'egreso' WHERE idTipoDocumento = @p0", d.idTipoDocumento)
        Leer("UPDATE Productos SET Existencia = 20 WHERE idProducto = @p0", d.idProducto1)
        Using c As frmCompras = NuevaCompra(d, "DV1")
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
            Dim impreso As New List(Of String)
            Respuestas.Aceptando(Sub() c.btnImprimir.PerformClick(), Sub(f) impreso.AddRange({f.GetType().Name}.Concat(Visor(f, "Cantidad"))))
            Assert.Equal({"frmImprimirDevolucion", "10"}, impreso.Select(Function(s) If(IsNumeric(s), CStr(CDbl(s)), s)))
        End Using
    End Sub

    Private Shared Function Visor(ByVal impresion As Form, ByVal columna As String) As List(Of String)
        Dim visible As New List(Of String)
        For Each v As CrystalDecisions.Windows.Forms.CrystalReportViewer In impresion.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)()
            visible.AddRange(v.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(columna).Value)))
        Next
        impresion.Close()
        Return visible
    End Function

    <Fact>
    Public Sub LosReportesDeComprasYDeAjustesListanLasDelPeriodoEImprimen()
        Dim d As Datos = Sembrar()
        Using c As frmCompras = NuevaCompra(d, "R700")
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
        End Using
        Dim impreso As New List(Of String)
        Using r As New frmReporteComprasPeriodo
            r.Show()
            Application.DoEvents()
            r.cbTipoDocumento.SelectedValue = d.idTipoDocumento
            r.btnBuscar.PerformClick()
            Dim fila As DataGridViewRow = Assert.Single(r.dgCompras.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal("R700", fila.Cells("Folio").Value)
            fila.Selected = True
            Assert.Equal(Format(69.6, "c"), r.txtTotal.Text)
            Respuestas.Aceptando(Sub() r.btnImprimir.PerformClick(), Sub(f) impreso.AddRange(Visor(f, "Folio")))
            ' The first column opens the purchase itself (frmImprimirCompra).
            Respuestas.Aceptando(Sub() Pulsar(r.dgCompras, r.dgCompras.Columns(0).Name, fila.Index), Sub(f) impreso.AddRange(Visor(f, "Folio")))
        End Using
        Assert.Equal({"R700", "R700"}, impreso)
        Using r As New frmReporteCostoDeLoComprado
            r.Show()
            Application.DoEvents()
            r.cbTipoProducto.SelectedValue = d.idFamilia
            r.btnBuscar.PerformClick()
            Dim fila As DataGridViewRow = Assert.Single(r.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal(60.0, CDbl(fila.Cells("CostoSinIva").Value), 2)
        End Using
        impreso.Clear()
        Using r As New frmReporteComprasMensuales
            r.Show()
            Application.DoEvents()
            r.cbTipoProducto.SelectedValue = d.idFamilia
            r.dtpFechaFinal.Value = Now.AddDays(1)
            r.btnBuscar.PerformClick()
            Assert.Equal(10.0, CDbl(Assert.Single(r.dgFacturas.Rows.Cast(Of DataGridViewRow)()).Cells("Cantidad").Value))
            Respuestas.Aceptando(Sub() r.btnImprimir.PerformClick(), Sub(f) impreso.AddRange(Visor(f, "Producto")))
        End Using
        Assert.Equal({"Tornillo " & d.Identificador.Substring(1)}, impreso)

        ' Adjustments: a loss and a gain this week, an old loss out of the dates.
        For Each ajuste As Object() In {New Object() {-1, 2, Now}, New Object() {1, 5, Now}, New Object() {-1, 9, Now.AddMonths(-3)}}
            Leer("INSERT INTO AjusteExistencias (idProducto, Fecha, Observaciones, Operacion, Cantidad, idUsuario) VALUES (@p0, @p1, 'Merma', @p2, @p3, 1)", d.idProducto1, ajuste(2), ajuste(0), ajuste(1))
        Next
        impreso.Clear()
        Using r As New frmReporteAjustesProductos
            r.Show()
            Application.DoEvents()
            r.cbOperacion.SelectedValue = "-1"
            r.btnBuscar.PerformClick()
            Dim mias = r.dgAjustes.Rows.Cast(Of DataGridViewRow)().Where(Function(f) CStr(f.Cells("Producto").Value) = "Tornillo " & d.Identificador.Substring(1)).ToList()
            Assert.Equal({2.0}, mias.Select(Function(f) CDbl(f.Cells("Cantidad").Value)))
            Respuestas.Aceptando(Sub() r.btnImprimir.PerformClick(), Sub(f) impreso.AddRange(Visor(f, "Producto")))
        End Using
        Assert.Contains("Tornillo " & d.Identificador.Substring(1), impreso)
    End Sub

    <Fact>
    Public Sub UnaCompraConSeriesLasRegistraSinRepetirlas()
        Dim d As Datos = Sembrar()
        Using c As frmCompras = NuevaCompra(d, "N650")
            Dim avisos = Respuestas.Aceptando(Sub() Pulsar(c.dgDetalle, "clBtnSeries", 0),
                                              Sub(f)
                                                  Dim s As frmCompraSeries = CType(f, frmCompraSeries)
                                                  For i As Integer = 0 To s.dgSeries.Rows.Count - 1
                                                      s.dgSeries.Rows(i).Cells("clSerie").Value = d.Identificador & "-" & Math.Max(i, 1)
                                                  Next
                                                  ' One number twice is refused; then each of the 10 pieces has its own.
                                                  s.btnGuardar.PerformClick()
                                                  s.dgSeries.Rows(0).Cells("clSerie").Value = d.Identificador & "-0"
                                                  s.btnGuardar.PerformClick()
                                              End Sub)
            Assert.Equal(2, avisos.Count)
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
            Assert.NotEqual("", c.txtidCompra.Text)
        End Using
        Assert.Equal(10, CInt(Leer("SELECT COUNT(*) FROM ProductosDetalle WHERE idProducto = @p0 AND Serie LIKE @p1 AND ExistenciaDetalle = 1", d.idProducto1, d.Identificador & "-%")))
        Assert.Equal(10.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto1)))
    End Sub

    <Fact>
    Public Sub UnaCompraPorTallasYColoresSeBuscaYSeImprimenSusEtiquetas()
        Dim d As Datos = Sembrar()
        Dim chica As Integer = Id("INSERT INTO Tallas (Talla) VALUES (@p0)", "CH " & d.Identificador)
        Dim grande As Integer = Id("INSERT INTO Tallas (Talla) VALUES (@p0)", "G " & d.Identificador)
        Dim rojo As Integer = Id("INSERT INTO Colores (Color) VALUES (@p0)", "Rojo " & d.Identificador)
        Using c As frmCompras = NuevaCompra(d, "T800")
            Dim avisos = Respuestas.Aceptando(Sub() Pulsar(c.dgDetalle, "clBtnTallas", 0),
                                              Sub(f)
                                                  Dim t As frmCompraTallas = CType(f, frmCompraTallas)
                                                  For Each talla As Integer() In {New Integer() {chica, 4}, New Integer() {grande, 6}}
                                                      t.cbTalla.SelectedValue = talla(0)
                                                      t.cbColor.SelectedValue = rojo
                                                      t.txtCantidad.Text = CStr(talla(1))
                                                      t.btnAgregar.PerformClick()
                                                      ' The first size alone does not make up the 10 bought: refused.
                                                      If talla(1) = 4 Then t.btnGuardar.PerformClick()
                                                  Next
                                                  t.btnGuardar.PerformClick()
                                              End Sub)
            Assert.Equal(2, avisos.Count)
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
        End Using
        Assert.Equal(6.0, CDbl(Leer("SELECT ExistenciaTallaColor FROM ProductosTallaColor WHERE idProducto = @p0 AND idTalla = @p1 AND idColor = @p2 AND idAlmacen = @p3", d.idProducto1, grande, rojo, d.idAlmacen1)))

        Dim etiquetas As New List(Of String)
        Using b As New frmBuscaTallasColores
            b.Show()
            Application.DoEvents()
            b.txtIdentificador.Text = d.Identificador
            b.btnBuscar.PerformClick()
            Assert.Equal(2, b.dgTallasColores.RowCount)
            Assert.Equal(Format(10D, "###,###,##0.0000"), b.txtSumaExistencias.Text)
            Respuestas.Aceptando(Sub() b.btnImprimir.PerformClick(), Sub(f) etiquetas.AddRange(Visor(f, "Codigo")))
        End Using
        Assert.Equal({d.Identificador & chica & rojo, d.Identificador & grande & rojo}, etiquetas.OrderBy(Function(e) e.Length).ThenBy(Function(e) e))
        Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM ProductosTallaColor WHERE idProducto = @p0 AND CodigoBarras IS NULL", d.idProducto1)))
        Using r As New frmReporteExistenciaTallaColor
            r.Show()
            Application.DoEvents()
            r.txtCodigo.Text = "Tornillo " & d.Identificador.Substring(1)
            r.cbTalla.SelectedValue = grande
            r.RadButton1.PerformClick()
            Assert.Equal({6.0}, Visor(r, "ExistenciaTallaColor").Select(Function(e) CDbl(e)))
        End Using
    End Sub

    <Fact>
    Public Sub ElReporteDePagosListaLosDelTipoYElDeOrdenesCambiaSuEstatus()
        Dim d As Datos = Sembrar()
        Dim idCompra As Integer
        Using c As frmCompras = NuevaCompra(d, "P900")
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
            idCompra = CInt(c.txtidCompra.Text)
        End Using
        For Each cantidad As Double In {20.0, 30.5}
            Leer("INSERT INTO Pagos (cantidad, idCompra, Fecha, FechaPago, idUsuario, idFormaPago) VALUES (@p0, @p1, GETDATE(), GETDATE(), 1, '01')", cantidad, idCompra)
        Next
        Dim impreso As New List(Of String)
        Using r As New frmReportePagos
            r.Show()
            Application.DoEvents()
            r.cbTipoDocumento.SelectedValue = d.idTipoDocumento
            r.btnBuscar.PerformClick()
            Assert.Equal(2, r.dgPagos.RowCount)
            r.dgPagos.SelectAll()
            Assert.Equal(Format(50.5, "c"), r.txtTotal.Text)
            Respuestas.Aceptando(Sub() r.btnImprimir.PerformClick(), Sub(f) impreso.AddRange(Visor(f, "Folio")))
        End Using
        Assert.Equal({"P900", "P900"}, impreso)

        Dim idEstatus As Integer = Id("INSERT INTO ProcesoTempladora (ClaveProcesoTempladora, Color) VALUES (@p0, 255)", "Surtida " & d.Identificador)
        Dim idPedido As Integer = Id("INSERT INTO Pedidos (idEmpresa, NumeroPedido, Fecha, idProveedor, Total) VALUES (1, 1, GETDATE(), @p0, 116)", d.idProveedor)
        Dim o As frmReporteOrdenesCompraPeriodo = jalviTo.My.MyProject.Forms.frmReporteOrdenesCompraPeriodo
        o.Show()
        Application.DoEvents()
        Try
            Dim fila As DataGridViewRow = o.dgOrdenesCompra.Rows.Cast(Of DataGridViewRow)().Single(Function(f) CInt(f.Cells("idPedido").Value) = idPedido)
            Respuestas.Aceptando(Sub() Pulsar(o.dgOrdenesCompra, o.dgOrdenesCompra.Columns(0).Name, fila.Index),
                                 Sub(f)
                                     Dim estatus As frmEstatusOrdenCompra = CType(f, frmEstatusOrdenCompra)
                                     estatus.cbProcesoTempladora.SelectedValue = idEstatus
                                     estatus.btnAceptar.PerformClick()
                                 End Sub)
            Assert.Equal(idEstatus, CInt(Leer("SELECT idEstatus FROM Pedidos WHERE idPedido = @p0", idPedido)))
            Assert.Equal("Surtida " & d.Identificador, fila.Cells("Estatus").Value)
            o.cbEstatus.SelectedValue = idEstatus
            o.btnBuscar.PerformClick()
            Assert.Equal({idPedido}, o.dgOrdenesCompra.Rows.Cast(Of DataGridViewRow)().Select(Function(f) CInt(f.Cells("idPedido").Value)))
        Finally
            o.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LosReportesDeUnProveedorDanSusComprasSusSaldosYSusMovimientos()
        Dim d As Datos = Sembrar()
        Dim ids As New List(Of Integer)
        For Each folio As String In {"S1", "S2"}
            Using c As frmCompras = NuevaCompra(d, folio)
                Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
                ids.Add(CInt(c.txtidCompra.Text))
            End Using
        Next
        Leer("INSERT INTO Pagos (cantidad, idCompra, Fecha, FechaPago, idUsuario, idFormaPago) VALUES (69.6, @p0, GETDATE(), GETDATE(), 1, '01')", ids(0))
        Dim vistos As New Dictionary(Of String, List(Of String))
        Using r As New frmReportesProveedor(d.idProveedor, "Proveedor " & d.Identificador)
            r.Show()
            Application.DoEvents()
            For Each liga As LinkLabel In {r.lblReporteFacturasPorPagar, r.lblReporteFacturasRecibidas, r.lblReporteMovimientos}
                Dim nombre As String = liga.Name
                Respuestas.Aceptando(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).
                                         Invoke(liga, New Object() {New LinkLabelLinkClickedEventArgs(liga.Links(0))}),
                                     Sub(f) vistos(nombre) = Visor(f, "Folio"))
            Next
        End Using
        Assert.Equal({"S2"}, vistos("lblReporteFacturasPorPagar"))
        Assert.Equal({"S1", "S2"}, vistos("lblReporteFacturasRecibidas"))
        Assert.Equal({"S1", "S2"}, vistos("lblReporteMovimientos").Distinct().OrderBy(Function(f) f))
    End Sub

    <Fact>
    Public Sub LosReportesDeExistenciasSeparanNegativosFaltantesYExcedentes()
        Dim d As Datos = Sembrar()
        Leer("UPDATE Productos SET Existencia = -2 WHERE idProducto = @p0", d.idProducto1)
        Leer("UPDATE Productos SET Existencia = 1, Minimo = 5 WHERE idProducto = @p0", d.idProducto2)
        Dim excedido As Integer = Id("INSERT INTO Productos (idEmpresa, Producto, Identificador, Existencia, Maximo, Minimo, Estatus, idTipoProducto, idAlmacen, PrecioCompra) VALUES (1, @p0, @p0, 50, 10, 0, 'A', @p1, @p2, 2)", "Clavo " & d.Identificador, d.idFamilia, d.idAlmacen1)
        Dim ids = Function(grid As DataGridView) grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells("idProducto").Value)).ToList()
        Using f As New frmReporteInventariosNegativos
            f.Show()
            Application.DoEvents()
            f.cbTipoProducto.SelectedValue = d.idFamilia
            f.btnBuscar.PerformClick()
            Assert.Equal({d.idProducto1}, ids(f.dgMinimo))
        End Using
        Using f As New frmReporteInventariosMinimo
            f.Show()
            Application.DoEvents()
            f.cbFamilia.SelectedValue = d.idFamilia
            f.btnBuscar.PerformClick()
            Assert.Equal({d.idProducto1, d.idProducto2}, ids(f.dgMinimo).OrderBy(Function(i) i))
            Assert.Equal(4.0, CDbl(f.dgMinimo.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("idProducto").Value) = d.idProducto2).Cells("Faltante").Value))
        End Using
        Using f As New frmReporteInventariosMaximo
            f.Show()
            Application.DoEvents()
            f.cbFamilia.SelectedValue = d.idFamilia
            f.btnBuscar.PerformClick()
            Assert.Equal({excedido}, ids(f.dgMaximo))
        End Using
        Using f As New frmReporteInventariosInventarioGeneral
            f.Show()
            Application.DoEvents()
            f.cbTipoProducto.SelectedValue = d.idFamilia
            f.cbAlmacen.SelectedValue = d.idAlmacen1
            f.btnBuscar.PerformClick()
            Assert.Equal({d.idProducto1, excedido}, ids(f.dgInventario).OrderBy(Function(i) i))
            Dim impreso As New List(Of String)
            Respuestas.Aceptando(Sub() f.btnImprimir.PerformClick(), Sub(v) impreso.AddRange(Visor(v, "Producto")))
            Assert.Contains("Clavo " & d.Identificador, impreso)
        End Using
    End Sub

    <Fact>
    Public Sub LaCargaRapidaDeInventarioSumaEntradasYSalidasYRegistraLosAjustes()
        Dim d As Datos = Sembrar()
        Leer("UPDATE Productos SET Identificador = @p0 WHERE idProducto = @p1", "S" & d.Identificador, d.idProducto2)
        Using f As New frmCargarInventarios
            f.Show()
            Application.DoEvents()
            For Each cantidad As String In {"0", "5", "-2"}
                f.txtIdentificador.Text = d.Identificador
                Tecla(f, "txtIdentificador_KeyPress", ChrW(13))
                f.txtCantidad.Text = cantidad
                Dim mensajes = Dialogos.Cerrando(Sub() f.btnAgregar.PerformClick())
                Assert.Equal(cantidad = "0", mensajes.Any())
            Next
            Assert.Equal(2, f.dgDetalle.RowCount)
            Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
        End Using
        Assert.Equal(3.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto1)))
        Assert.Equal(0.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE idProducto = @p0", d.idProducto2)))
        Assert.Equal(3.0, CDbl(Leer("SELECT SUM(Cantidad * Operacion) FROM AjusteExistencias WHERE idProducto = @p0", d.idProducto1)))
        Assert.Equal(3.0, CDbl(Leer("SELECT ExistenciaFinal FROM AjusteExistencias WHERE idProducto = @p0 AND Operacion = -1", d.idProducto1)))
    End Sub

    <Fact>
    Public Sub LaListaDePreciosLasExistenciasSusCostosYLosLotesPorCaducarSeImprimenPorFamilia()
        Dim d As Datos = Sembrar()
        Leer("UPDATE Productos SET Existencia = 4 WHERE idProducto = @p0; UPDATE Productos SET Existencia = -1 WHERE idProducto = @p1", d.idProducto1, d.idProducto2)
        For Each lote As Object() In {New Object() {"Pronto", 10}, New Object() {"Lejano", 100}}
            Leer("INSERT INTO ProductosDetalle (idProducto, Lote, Caducidad, ACTIVO, ExistenciaDetalle) VALUES (@p0, @p1, @p2, 1, 3)", d.idProducto1, lote(0) & d.Identificador, Today.AddDays(CInt(lote(1))))
        Next
        Dim vistos As New List(Of String)
        Using f As New frmListadePrecios
            f.Show()
            Application.DoEvents()
            f.cbTipoProducto.SelectedValue = d.idFamilia
            For Each c As CheckBox In f.Controls.OfType(Of CheckBox)()
                c.Checked = False
            Next
            Assert.NotEmpty(Dialogos.Cerrando(Sub() f.btnEnviar.PerformClick()))
            f.chkPrecio1.Checked = True
            Respuestas.Aceptando(Sub() f.btnEnviar.PerformClick(), Sub(v) vistos.AddRange(Visor(v, "Identificador")))
        End Using
        Assert.Equal({d.Identificador, d.Identificador}, vistos)
        vistos.Clear()
        Using f As New frmInventarioConExistencias
            f.Show()
            Application.DoEvents()
            f.cbTipoProducto.SelectedValue = d.idFamilia
            Respuestas.Aceptando(Sub() f.btnEnviar.PerformClick(), Sub(v) vistos.AddRange(Visor(v, "idProducto")))
        End Using
        Assert.Equal({CStr(d.idProducto1)}, vistos)
        vistos.Clear()
        Using f As New frmCostoInventarioFamilia
            f.Show()
            Application.DoEvents()
            f.cbTipoProducto.SelectedValue = d.idFamilia
            f.cbFiltroExistencias.SelectedValue = "<"
            Respuestas.Aceptando(Sub() f.btnEnviar.PerformClick(), Sub(v) vistos.AddRange(Visor(v, "idProducto")))
        End Using
        Assert.Equal({CStr(d.idProducto2)}, vistos)
        Using f As New frmReporteLotesCaducos
            f.Show()
            Application.DoEvents()
            f.cbTipoProducto.SelectedValue = d.idFamilia
            ' An empty days box is told, not sent to the procedure.
            f.txtDiasAdelante.Text = ""
            Assert.NotEmpty(Dialogos.Cerrando(Sub() f.RadButton1.PerformClick()))
            f.txtDiasAdelante.Text = "30"
            f.RadButton1.PerformClick()
            Assert.Equal({"Pronto" & d.Identificador}, Visor(f, "Lote"))
        End Using
    End Sub

    <Fact>
    Public Sub LoVendidoSeCuestaConGananciaOPerdidaYSeResumePorFamiliaJuntoALoComprado()
        Dim d As Datos = Sembrar()
        Using c As frmCompras = NuevaCompra(d, "V100")
            Dialogos.Cerrando(Sub() c.btnGuardar.PerformClick())
        End Using
        Dim idFactura As Integer = Id("INSERT INTO Facturas (idEmpresa, idTipoDocumento, Folio, Fecha, Total, Estatus, idUsuario) VALUES (1, @p0, 1, GETDATE(), 54.52, 'A', 1)", d.idTipoDocumento)
        ' Three pieces last bought at 6 (the purchase above) sold for 45: a gain of 27; one at 5 sold for 2: a loss of 3.
        For Each linea As Object() In {New Object() {d.idProducto1, 3, 45}, New Object() {d.idProducto2, 1, 2}}
            Leer("INSERT INTO FacturasDetalle (idFactura, idProducto, Cantidad, SubTotalConDescuentoDetalle, TotalDetalle) VALUES (@p0, @p1, @p2, @p3, @p3 * 1.16)", idFactura, linea(0), linea(1), linea(2))
        Next
        Using r As New frmReporteCostoDeLoVendido
            r.Show()
            Application.DoEvents()
            r.cbTipoProducto.SelectedValue = d.idFamilia
            For Each ganancia As String In {"1", "-1"}
                r.cbGanancia.SelectedValue = ganancia
                r.btnBuscar.PerformClick()
                Dim fila As DataGridViewRow = Assert.Single(r.dgFacturas.Rows.Cast(Of DataGridViewRow)())
                Assert.Equal(If(ganancia = "1", 27.0, -3.0), CDbl(fila.Cells("Utilidad").Value), 2)
            Next
        End Using
        Using r As New frmResumenPorFamilia
            r.Show()
            Application.DoEvents()
            r.cbTipoProducto.SelectedValue = d.idFamilia
            r.btnBuscar.PerformClick()
            Dim tipos = r.dgFacturas.Rows.Cast(Of DataGridViewRow)().Select(Function(f) CStr(f.Cells("Tipo").Value) & "=" & CDbl(f.Cells("Cantidad").Value)).OrderBy(Function(t) t)
            Assert.Equal({"Compra=10", "Venta=1", "Venta=3"}, tipos)
        End Using
        Using r As New frmReporteMovimientoProductos
            r.Show()
            Application.DoEvents()
            r.cbTipoProducto.SelectedValue = d.idFamilia
            r.cbAlmacen.SelectedValue = d.idAlmacen1
            r.btnBuscar.PerformClick()
            Dim fila As DataGridViewRow = Assert.Single(r.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal(3.0, CDbl(fila.Cells("Cantidad").Value))
        End Using
    End Sub

    <Fact>
    Public Sub LaPedaceriaSeDaDeAltaSaleSeBuscaYSeCancela()
        Dim d As Datos = Sembrar()
        Dim retazo As String = "Retazo " & d.Identificador
        Using f As New frmPedaceriaInventario
            f.Show()
            Application.DoEvents()
            For vez As Integer = 1 To 2
                f.btnLimpiar.PerformClick()
                f.txtIdentificador.Text = d.Identificador
                Tecla(f, "txtIdentificador_KeyPress", ChrW(13))
                f.txtDescripcion.Text = retazo
                f.txtPrecioLargo.Text = "2"
                f.txtPrecioAncho.Text = "1.5"
                f.txtExistencia.Text = "4"
                Dim mensajes = Dialogos.Cerrando(Sub() f.btnGuardar.PerformClick())
                ' The same piece (product, length and width) twice is refused by idx_Pedaceria.
                If vez = 2 Then Assert.NotEmpty(mensajes)
            Next
        End Using
        Assert.Equal(1, CInt(Leer("SELECT COUNT(*) FROM ProductoPedaceria WHERE Descripcion = @p0 AND idProducto IN (@p1, @p2) AND Existencia = 4", retazo, d.idProducto1, d.idProducto2)))

        Dim m As frmPedaceriaMovimiento = jalviTo.My.MyProject.Forms.frmPedaceriaMovimiento
        m.Show()
        Application.DoEvents()
        Try
            m.cbOperacion.SelectedValue = "-1"
            m.txtIdentificador.Text = retazo
            Tecla(m, "txtIdentificador_KeyPress", ChrW(13))
            m.txtCantidad.Text = "3"
            m.txtPrecio.Text = "58"
            m.btnAgregar.PerformClick()
            m.txtObservaciones.Text = retazo
            Dialogos.Cerrando(Sub() m.btnGuardar.PerformClick())
            Dim idMovimiento As Integer = CInt(m.txtidPedaceriaMovimiento.Text)
            Assert.Equal(174.0, CDbl(Leer("SELECT Total FROM ProductoPedaceriaMovimiento WHERE idPedaceriaMovimiento = @p0", idMovimiento)), 2)
            Assert.Equal(1.0, CDbl(Leer("SELECT Existencia FROM ProductoPedaceria WHERE Descripcion = @p0", retazo)))

            m.LimpiaTodo()
            Respuestas.Aceptando(Sub() m.btnBuscar.PerformClick(),
                                 Sub(f)
                                     Dim b As frmBuscarPedaceriaMovimiento = CType(f, frmBuscarPedaceriaMovimiento)
                                     b.txtBuscar.Text = retazo
                                     b.btnBuscar.PerformClick()
                                     b.btnAceptar.PerformClick()
                                 End Sub)
            Assert.Equal(CStr(idMovimiento), m.txtidPedaceriaMovimiento.Text)
            Assert.Equal(1, m.dgDetalle.RowCount)
            Assert.Equal("-1", CStr(m.cbOperacion.SelectedValue))
            Respuestas.Aceptando(Sub() m.btnEliminar.PerformClick())
            Assert.Equal("C", CStr(Leer("SELECT Estatus FROM ProductoPedaceriaMovimiento WHERE idPedaceriaMovimiento = @p0", idMovimiento)))
            Assert.Equal(4.0, CDbl(Leer("SELECT Existencia FROM ProductoPedaceria WHERE Descripcion = @p0", retazo)))
        Finally
            m.Close()
        End Try
    End Sub

End Class

''' <summary>Answers Yes to the confirmations an action asks (Mono's MessageBox is a modal form) and closes the rest.</summary>
Public Module Respuestas

    ''' <param name="atender">Runs once on a dialog of the program (not a message box), from its own loop; it closes the dialog.</param>
    Public Function Aceptando(ByVal action As Action, Optional ByVal atender As Action(Of Form) = Nothing) As List(Of String)
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim textos As New List(Of String)
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not before.Contains(f) AndAlso f.Modal Then
                                           before.Add(f)
                                           textos.Add(f.Text)
                                           If atender IsNot Nothing AndAlso f.GetType().Assembly Is GetType(frmCompras).Assembly Then
                                               Dim dialogo As Form = f
                                               f.BeginInvoke(Sub() atender(dialogo))
                                           Else
                                               f.DialogResult = DialogResult.Yes
                                               f.Close()
                                           End If
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
            t.Stop()
        End Using
        Return textos
    End Function

End Module
