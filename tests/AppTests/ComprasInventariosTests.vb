Imports System.Data.SqlClient
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' Purchases and inventory (area INV): a purchase saved, paid, found and cancelled through frmCompras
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
    Private Function NuevaCompra(ByVal d As Datos, ByVal folio As String) As frmCompras
        Dim c As New frmCompras
        c.Show()
        Application.DoEvents()
        Dim mensajes = Dialogos.Cerrando(Sub()
                                             c.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                                             c.cbAlmacen.SelectedValue = d.idAlmacen1
                                             c.cbFormaPago.SelectedValue = "01"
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
        Using c As frmCompras = NuevaCompra(d, "B200")
            c.cbFormaPago.SelectedValue = "0"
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
            .MetodoPago = "PUE", .SubTotal = "30.00", .Total = "34.80", .Moneda = "MXN", .LugarExpedicion = "45079",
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
    Public Sub UnaOrdenDeCompraSeGuardaYSeVuelveACargar()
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
        Finally
            o.Close()
        End Try
    End Sub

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
