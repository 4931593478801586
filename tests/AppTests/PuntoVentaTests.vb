Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' Point of sale: a ticket sold and paid, found again, cancelled, returned and invoiced,
''' a quote sold, cash withdrawals, the day's close and the corte Z, restaurant tables ordered,
''' printed, reopened and closed to a ticket, and a phone top-up sold through the top-ups
''' stand-in; and the rules they rest on.
''' </summary>
<Collection("Programa")>
Public Class PuntoVentaTests
    Implements IDisposable

    Private ReadOnly programa As Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ''' <summary>The till runs under the culture frmPrincipal_Load sets: its dates and amounts go through it.</summary>
    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
        Dim mexico As New Globalization.CultureInfo("es-MX")
        mexico.NumberFormat.CurrencyDecimalSeparator = "."
        mexico.NumberFormat.CurrencyGroupSeparator = ","
        mexico.NumberFormat.NumberDecimalSeparator = "."
        mexico.NumberFormat.NumberGroupSeparator = ","
        Threading.Thread.CurrentThread.CurrentCulture = mexico
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    ' ---- data ----

    Friend Function Leer(ByVal sql As String, ParamArray valores As Object()) As Object
        Dim parametros As New List(Of SqlParameter)
        For i As Integer = 0 To valores.Length - 1
            parametros.Add(New SqlParameter("@p" & i, valores(i)))
        Next
        Return programa.Valor(sql, parametros.ToArray())
    End Function

    Private Function Id(ByVal sql As String, ParamArray valores As Object()) As Integer
        Return CInt(Leer(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", valores))
    End Function

    ''' <summary>
    ''' What a till needs that a new install lacks, made once: settings, taxes, SAT catalogs, the
    ''' counter customer; then a ticket document of its own (the one the sale is made with) and a
    ''' product with 20 in stock at 10 + IVA. Returns the product's code and the document type.
    ''' </summary>
    Friend Function Sembrar(ByRef idTipoDocumento As Integer) As String
        Leer("IF NOT EXISTS (SELECT 1 FROM CONTA_Configuracion WHERE idEmpresa = 1) INSERT INTO CONTA_Configuracion (idEmpresa) VALUES (1)")
        Leer("UPDATE CONTA_Configuracion SET PermiteVentaNegativos = ISNULL(PermiteVentaNegativos,'0'), VentaPrecioCeros = ISNULL(VentaPrecioCeros,'0'), " &
             "CantidadTickets = ISNULL(CantidadTickets,'1'), CantidadCaracteresBusqueda = ISNULL(CantidadCaracteresBusqueda,'3'), " &
             "DecimalesCantidad = ISNULL(DecimalesCantidad,'2'), DecimalesPrecio = ISNULL(DecimalesPrecio,'2'), idFormaPagoDefault = ISNULL(idFormaPagoDefault,'1') WHERE idEmpresa = 1")
        Leer("IF NOT EXISTS (SELECT 1 FROM EmpresaImpuestos WHERE idEmpresa = 1) INSERT INTO EmpresaImpuestos (idEmpresa, IVA) VALUES (1, 16)")
        Leer("IF NOT EXISTS (SELECT 1 FROM FormaPago33 WHERE ClaveFormaPago = '01') INSERT INTO FormaPago33 (ClaveFormaPago, FormaPago) VALUES ('01','Efectivo')")
        Leer("IF NOT EXISTS (SELECT 1 FROM MetodoPago33 WHERE ClaveMetodoPago = 'PUE') INSERT INTO MetodoPago33 (ClaveMetodoPago, MetodoPago) VALUES ('PUE','Pago en una sola exhibición')")
        Leer("IF NOT EXISTS (SELECT 1 FROM CondicionesPago WHERE CondicionesPago = 'CONTADO') INSERT INTO CondicionesPago (CondicionesPago) VALUES ('CONTADO')")
        Leer("IF NOT EXISTS (SELECT 1 FROM TipoOperacionCaja WHERE OperacionCaja = 'Retiro de efectivo') INSERT INTO TipoOperacionCaja (OperacionCaja) VALUES ('Retiro de efectivo')")
        Leer("IF NOT EXISTS (SELECT 1 FROM Predeterminados) BEGIN INSERT INTO Cliente (Nombre, RFC, idEmpresa, Estatus) VALUES ('Público en general', 'XAXX010101000', 1, 'A'); " &
             "INSERT INTO Predeterminados (idCliente) VALUES (SCOPE_IDENTITY()) END")
        fnDatosEmpresa(1)
        fnDatosEmpresaImpuestos(1)
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        idTipoDocumento = Id("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0,'ingreso',0)", "TICKET " & n)
        Leer("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1,@p0,'T',1,0,'A')", idTipoDocumento)
        Leer("IF NOT EXISTS (SELECT 1 FROM UnidadMedida) INSERT INTO UnidadMedida (UnidadMedida, ClaveUnidadMedida) VALUES ('Pieza', 'H87')")
        Dim unidad As Object = Leer("SELECT MIN(idUnidadMedida) FROM UnidadMedida")
        Leer("INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, PrecioConIVA, PrecioCompra, Existencia, Maximo, Minimo, idUnidadMedida, AplicaIVA, Estatus) " &
             "VALUES (1,@p0,@p1,10,11.6,5,20,1000,0,@p2,1,'A')", "Refresco " & n, "R" & n, If(unidad, DBNull.Value))
        Return "R" & n
    End Function

    ' ---- driving the forms ----

    ''' <summary>Runs a form's own key handler, as typing the key into the control does.</summary>
    Private Shared Sub Tecla(ByVal form As Form, ByVal handler As String, ByVal tecla As Char)
        form.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).
            Invoke(form, New Object() {form, New KeyPressEventArgs(tecla)})
    End Sub

    ''' <summary>
    ''' Runs an action; each modal form it opens is handed to the inspector, then closed unless the
    ''' inspector keeps it (True). Returns the captions of those forms, the text of a message box.
    ''' </summary>
    Friend Shared Function Modales(ByVal action As Action, ByVal inspector As Func(Of Form, Boolean)) As List(Of String)
        Dim antes As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim vistos As New HashSet(Of Form)
        Dim textos As New List(Of String)
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not antes.Contains(f) AndAlso f.Modal AndAlso vistos.Add(f) Then
                                           Dim mensaje As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                           textos.Add(If(mensaje Is Nothing, f.Text, CStr(mensaje.GetValue(f))))
                                           If Not inspector(f) Then f.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
            t.Stop()
        End Using
        Return textos
    End Function

    ''' <summary>Closes every dialog but the ones the given inspectors take.</summary>
    Friend Shared Function Todos(ParamArray inspectores As Func(Of Form, Boolean)()) As Func(Of Form, Boolean)
        Return Function(f) inspectores.Any(Function(i) i(f))
    End Function

    ''' <summary>Works a dialog of type T later on its own message loop (the caller is inside ShowDialog).</summary>
    Friend Shared Function Con(Of T As Form)(ByVal accion As Action(Of T)) As Func(Of Form, Boolean)
        Return Function(f)
                   Dim dialogo As T = TryCast(f, T)
                   If dialogo Is Nothing Then Return False
                   dialogo.BeginInvoke(Sub()
                                           accion(dialogo)
                                           If dialogo.Visible Then dialogo.Close()
                                       End Sub)
                   Return True
               End Function
    End Function

    ''' <summary>Pays in frmCobroPuntoVenta with what is received (the total it offers when Nothing).</summary>
    Friend Shared Function Cobrando(ByVal recibido As String) As Func(Of Form, Boolean)
        Return Con(Of frmCobroPuntoVenta)(Sub(c)
                                              If recibido IsNot Nothing Then c.txtRecibido.Text = recibido
                                              c.btnGuardar.PerformClick()
                                          End Sub)
    End Function

    ''' <summary>Sells one ticket of the product through the till and returns its idFactura.</summary>
    Friend Function VenderTicket(ByVal idTipoDocumento As Integer, ByVal codigo As String, ByVal cantidad As String) As Integer
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            Agregar(venta, codigo, cantidad)
            Modales(Sub() venta.btnGuardar.PerformClick(), Cobrando(Nothing))
        End Using
        Return CInt(Leer("SELECT MAX(idFactura) FROM Facturas WHERE idTipoDocumento = @p0", idTipoDocumento))
    End Function

    ''' <summary>Cancels a ticket as the cashier does: Imprimir, find it by folio, Eliminar with a reason.</summary>
    Friend Sub CancelarTicket(ByVal idFactura As Integer)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            AbrirTicket(venta, idFactura)
            Modales(Sub() venta.btnEliminar.PerformClick(), Respondiendo("Devuelto"))
        End Using
    End Sub

    ''' <summary>Opens a saved ticket in the till: Imprimir, find it by its folio, Aceptar.</summary>
    Private Sub AbrirTicket(ByVal venta As frmPuntodeVenta, ByVal idFactura As Integer)
        Modales(Sub() venta.btnImprimir.PerformClick(),
                Con(Of frmPuntoVentareimprimir)(Sub(r)
                                                    r.txtBuscar.Text = CStr(Leer("SELECT Folio FROM Facturas WHERE idFactura = @p0", idFactura))
                                                    r.dgDocumentos.CurrentCell = r.dgDocumentos.Rows.Cast(Of DataGridViewRow)().
                                                        Single(Function(x) CInt(x.Cells("idFactura").Value) = idFactura).Cells("Folio")
                                                    r.btnAceptar.PerformClick()
                                                End Sub))
    End Sub

    ''' <summary>Puts a product on the ticket as the cashier does: its code, Enter, the quantity, Agregar.</summary>
    Private Shared Sub Agregar(ByVal venta As frmPuntodeVenta, ByVal codigo As String, ByVal cantidad As String)
        venta.txtIdentificador.Text = codigo
        Tecla(venta, "txtIdentificador_KeyPress", ChrW(13))
        venta.txtCantidad.Text = cantidad
        Dialogos.Cerrando(Sub() venta.btnAgregar.PerformClick())
    End Sub

    ' ---- the jobs ----

    <Fact>
    Public Sub UnTicketCobradoSeGuardaBajaLaExistenciaEntraALaCajaYSeImprime()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            Agregar(venta, codigo, "2")
            Assert.Equal(1, venta.dgDetalle.Rows.Count)
            ' 2 at 10 + IVA: the till works with the price with taxes (11.60).
            Assert.Equal(Format(23.2, "c"), venta.txtTotal.Text)

            Dim dialogos = Modales(Sub() venta.btnGuardar.PerformClick(), Cobrando("50"))
            Dim idFactura As Object = Leer("SELECT idFactura FROM Facturas WHERE idTipoDocumento = @p0", idTipoDocumento)
            Assert.True(idFactura IsNot Nothing, String.Join(" | ", dialogos))
            Assert.Equal(23.2, CDbl(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)), 2)
            Assert.Equal(2.0, CDbl(Leer("SELECT Cantidad FROM FacturasDetalle WHERE idFactura = @p0", idFactura)))
            Assert.Equal(18.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE Identificador = @p0", codigo)))
            Assert.Equal(26.8, CDbl(Leer("SELECT Cambio FROM OperacionCaja WHERE idFactura = @p0", idFactura)), 2)
            Dim ruta As String = CStr(Leer("SELECT RutaXML FROM Facturas WHERE idFactura = @p0", idFactura))
            Assert.True(File.Exists(Path.ChangeExtension(ruta, "pdf").Replace("\"c, Path.DirectorySeparatorChar)), ruta)
            Assert.Equal(Format(26.8, "c"), venta.txtUltimoCambioEntregado.Text)
            Assert.Equal(0, venta.dgDetalle.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub UnTicketConTarjetaDesglosaElIVASoloDeLosProductosQueLoLlevan()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim exento As String = "E" & codigo
        Leer("INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, PrecioConIVA, PrecioCompra, Existencia, Maximo, Minimo, idUnidadMedida, AplicaIVA, Estatus) " &
             "SELECT 1, @p0, @p0, 10, 10, 5, 20, 1000, 0, idUnidadMedida, 0, 'A' FROM Productos WHERE Identificador = @p1", exento, codigo)
        Leer("IF NOT EXISTS (SELECT 1 FROM FormaPago33 WHERE ClaveFormaPago = '04') INSERT INTO FormaPago33 (ClaveFormaPago, FormaPago) VALUES ('04','Tarjeta de crédito')")
        Dim comision As String = ContaConfiguracion.PorcientoComisionTC
        ContaConfiguracion.PorcientoComisionTC = "3"
        Try
            Using caja As New frmContenedorPuntoVenta
                caja.Show()
                Application.DoEvents()
                Dim venta As frmPuntodeVenta = caja.VentaActiva
                venta.cbTipoDocumento.SelectedValue = idTipoDocumento
                Agregar(venta, codigo, "1")
                Agregar(venta, exento, "1")
                Modales(Sub() venta.btnGuardar.PerformClick(), Con(Of frmCobroPuntoVenta)(Sub(c)
                                                                                            c.cbFormaPago.SelectedValue = "04"
                                                                                            c.btnGuardar.PerformClick()
                                                                                        End Sub))
            End Using
        Finally
            ContaConfiguracion.PorcientoComisionTC = comision
        End Try
        ' 3% more by card: 11.60 becomes 11.95, of which 1.65 is IVA; the exempt 10.30 carries none.
        Dim iva As String = "SELECT d.ImporteIVA FROM FacturasDetalle d JOIN Facturas f ON f.idFactura = d.idFactura WHERE f.idTipoDocumento = @p0 AND d.IdentificadorProducto = @p1"
        Assert.Equal(1.65, CDbl(Leer(iva, idTipoDocumento, codigo)), 2)
        Assert.Equal(0.0, CDbl(Leer(iva, idTipoDocumento, exento)), 2)
    End Sub

    <Fact>
    Public Sub UnTicketSinConceptosOPagadoDeMenosNoSeGuarda()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            Assert.StartsWith("Debe agregar al ticket a menos un concepto.", Modales(Sub() venta.btnGuardar.PerformClick(), Cobrando(Nothing)).Single())

            Agregar(venta, codigo, "3")
            Dim dialogos = Modales(Sub() venta.btnGuardar.PerformClick(), Cobrando("29.99"))
            Assert.Contains("Fondo insuficiente.", dialogos)
            Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM Facturas WHERE idTipoDocumento = @p0", idTipoDocumento)))
            Assert.Equal(20.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE Identificador = @p0", codigo)))
            Assert.Equal(1, venta.dgDetalle.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub UnRetiroDeEfectivoSaleDeLaCajaYSinImporteSeRechaza()
        Dim idTipoDocumento As Integer
        Sembrar(idTipoDocumento)
        Dim antes As Double = CDbl(Leer("SELECT ISNULL(dbo.fnSaldoenCaja(@p0),0)", idUsuario))
        Using frm As New frmOperacionesCaja
            frm.Show()
            Application.DoEvents()
            frm.cbOperacion.SelectedIndex = frm.cbOperacion.FindStringExact("Retiro de efectivo")
            frm.txtConcepto.Text = "Pago al proveedor de hielo"
            Assert.Equal({"Teclee el importe."}, Modales(Sub() frm.btnGuardar.PerformClick(), Todos()))
            frm.txtImporte.Text = "125.50"
            Assert.Empty(Modales(Sub() frm.btnGuardar.PerformClick(), Todos()))
            Assert.Equal(-1, CInt(Leer("SELECT Multiplicador FROM OperacionCaja WHERE NotaVenta = 'Pago al proveedor de hielo' AND Importe = 125.5")))
            Assert.Equal(antes - 125.5, CDbl(Leer("SELECT ISNULL(dbo.fnSaldoenCaja(@p0),0)", idUsuario)), 2)
            Assert.Equal("Efectivo en caja hoy: " & Format(antes - 125.5, "c"), frm.lblSaldo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ElCorteZSumaLosTicketsDelDiaYSeImprime()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        VenderTicket(idTipoDocumento, codigo, "1")
        VenderTicket(idTipoDocumento, codigo, "2")
        Using frm As New frmCorteZPuntoVenta
            frm.Show()
            Application.DoEvents()
            frm.cbTipoDocumento.SelectedValue = idTipoDocumento
            frm.btnBuscar.PerformClick()
            Assert.Equal(2, frm.dgCorte.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            Assert.Equal("2 tickets   Total: " & Format(34.8, "c") & "   Cobrado: " & Format(34.8, "c") & "   Saldo: " & Format(0, "c"), frm.lblTotales.Text)
            Dim impreso As Form = Nothing
            Modales(Sub() frm.btnImprimir.PerformClick(), Function(f)
                                                              impreso = f
                                                              Return False
                                                          End Function)
            Assert.IsType(Of frmImprimirCorteZTicket)(impreso)
        End Using
    End Sub

    ''' <summary>Answers an InputBox (a modal form with one text box) with the text, or cancels it when Nothing.</summary>
    Private Shared Function Respondiendo(ByVal texto As String) As Func(Of Form, Boolean)
        Return Function(f)
                   Dim caja As TextBox = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                   If caja Is Nothing OrElse TypeOf f Is frmPuntoVentareimprimir Then Return False
                   f.BeginInvoke(Sub()
                                     caja.Text = If(texto, "")
                                     f.DialogResult = If(texto Is Nothing, DialogResult.Cancel, DialogResult.OK)
                                 End Sub)
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub UnTicketSeBuscaPorFolioSeReimprimeYSeCancelaConMotivoDevolviendoLaExistencia()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim idFactura As Integer = VenderTicket(idTipoDocumento, codigo, "3")
        Dim pdf As String = Path.ChangeExtension(CStr(Leer("SELECT RutaXML FROM Facturas WHERE idFactura = @p0", idFactura)), "pdf").Replace("\"c, Path.DirectorySeparatorChar)
        File.Delete(pdf)
        Assert.Equal(17.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE Identificador = @p0", codigo)))
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            AbrirTicket(venta, idFactura)
            Assert.Equal(CStr(idFactura), venta.txtidFactura.Text)
            Assert.Equal(1, venta.dgDetalle.Rows.Count)
            Assert.True(File.Exists(pdf), pdf)

            Assert.Contains("Factura NO cancelada. Debe escribir un motivo. Reintente.", Modales(Sub() venta.btnEliminar.PerformClick(), Respondiendo(Nothing)))
            Assert.Equal("A", CStr(Leer("SELECT Estatus FROM Facturas WHERE idFactura = @p0", idFactura)))

            Assert.Contains("Ticket cancelado correctamente.", Modales(Sub() venta.btnEliminar.PerformClick(), Respondiendo("Cliente se arrepintió")))
            Assert.Equal("C", CStr(Leer("SELECT Estatus FROM Facturas WHERE idFactura = @p0", idFactura)))
            Assert.Equal("Cliente se arrepintió", CStr(Leer("SELECT MotivoCancelacion FROM Facturas WHERE idFactura = @p0", idFactura)))
            Assert.Equal(20.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE Identificador = @p0", codigo)))
            Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM OperacionCaja WHERE idFactura = @p0", idFactura)))
        End Using
    End Sub

    <Fact>
    Public Sub UnaDevolucionSeHaceContraSuTicketRegresaLaExistenciaYSaleDeLaCaja()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim idTicket As Integer = VenderTicket(idTipoDocumento, codigo, "2")
        Dim folio As Integer = CInt(Leer("SELECT Folio FROM Facturas WHERE idFactura = @p0", idTicket))
        Dim idDevolucion As Integer = Id("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0,'egreso',0)", "DEVOLUCION " & Guid.NewGuid().ToString("N").Substring(0, 8))
        Leer("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1,@p0,'D',1,0,'A')", idDevolucion)
        Dim efectivo As Double = EfectivoDelDia()
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idDevolucion
            Agregar(venta, codigo, "2")
            Dim textos = Modales(Sub() venta.btnGuardar.PerformClick(),
                                 Todos(Con(Of frmPuntoVentabuscaDevolucion)(Sub(d)
                                                                                d.cbTipoDocumento.SelectedValue = idTipoDocumento
                                                                                d.txtFolioFactura.Text = CStr(folio + 1000)
                                                                                d.btnAceptar.PerformClick()
                                                                                d.txtFolioFactura.Text = CStr(folio)
                                                                                d.btnAceptar.PerformClick()
                                                                            End Sub), Cobrando(Nothing)))
            Assert.Contains(textos, Function(t) t.EndsWith(" no existe."))
        End Using
        Dim idFactura As Integer = CInt(Leer("SELECT idFactura FROM Facturas WHERE idTipoDocumento = @p0 AND idDevolucion = @p1", idDevolucion, idTicket))
        Assert.Equal(23.2, CDbl(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)), 2)
        Assert.Equal(20.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE Identificador = @p0", codigo)))
        Assert.Equal(-1, CInt(Leer("SELECT Multiplicador FROM OperacionCaja WHERE idFactura = @p0", idFactura)))
        Assert.Equal(efectivo - 23.2, EfectivoDelDia(), 2)
    End Sub

    ''' <summary>The Efectivo of the cashier's day close (frmReporteCierreDia), as its report shows it.</summary>
    Private Shared Function EfectivoDelDia() As Double
        Using cierre As New frmReporteCierreDia
            cierre.Show()
            Application.DoEvents()
            cierre.cbUsuario.SelectedValue = idUsuario
            cierre.btnBuscar.PerformClick()
            Dim grid As DataGridView = cierre.crCierreDia.Controls.OfType(Of DataGridView)().Single()
            Return Val(grid.Rows(0).Cells("Efectivo").Value.ToString())
        End Using
    End Function

    <Fact>
    Public Sub ElCierreDelDiaSumaElEfectivoCobradoMenosElCambio()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim antes As Double = EfectivoDelDia()
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            Agregar(venta, codigo, "3")
            Modales(Sub() venta.btnGuardar.PerformClick(), Cobrando("100"))
        End Using
        Assert.Equal(antes + 34.8, EfectivoDelDia(), 2)
    End Sub

    <Fact>
    Public Sub UnTicketSeFacturaDesdeLaCajaYQuedaFacturado()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim idTicket As Integer = VenderTicket(idTipoDocumento, codigo, "2")
        Dim factura As FacturacionTests.Datos
        Using fac As New FacturacionTests(programa)
            factura = fac.Sembrar()
        End Using
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            Modales(Sub() venta.btnImprimir.PerformClick(),
                    Con(Of frmPuntoVentareimprimir)(Sub(r)
                                                        r.dgDocumentos.CurrentCell = r.dgDocumentos.Rows.Cast(Of DataGridViewRow)().
                                                            Single(Function(x) CInt(x.Cells("idFactura").Value) = idTicket).Cells("Folio")
                                                        r.btnAceptar.PerformClick()
                                                    End Sub))
            Modales(Sub() venta.btnCFDi.PerformClick(),
                    Todos(Con(Of frmFactura33)(Sub(f)
                                                   FacturacionTests.Manejador(f, "frmFactura_KeyUp", New KeyEventArgs(Keys.Control Or Keys.N))
                                                   f.cbTipoDocumento.SelectedValue = factura.idTipoDocumento
                                                   FacturacionTests.Manejador(f, "cbTipoDocumento_Leave", EventArgs.Empty)
                                                   f.cbUsoCfdi.SelectedValue = "G03"
                                                   f.cbFormaPago.SelectedValue = "01"
                                                   f.cbMetodoPago.SelectedValue = "PUE"
                                                   f.btnGuardar.PerformClick()
                                               End Sub),
                          Con(Of frmConvertirVariasNotaVenta33)(Sub(n)
                                                                    n.dgDocumentos.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CInt(x.Cells("id").Value) = idTicket).Cells("Seleccionar").Value = True
                                                                    n.btnAceptar.PerformClick()
                                                                End Sub)))
        End Using
        ' The invoice screen is the program's default instance: the next one to open it starts anew.
        jalviTo.My.MyProject.Forms.frmFactura33 = Nothing
        Assert.True(CBool(Leer("SELECT facturado FROM Facturas WHERE idFactura = @p0", idTicket)))
        Dim idFactura As Integer = CInt(Leer("SELECT idFactura FROM Facturas WHERE idTipoDocumento = @p0 AND idNotaVenta = @p1", factura.idTipoDocumento, idTicket))
        Assert.Equal(23.2, CDbl(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)), 2)
        Assert.Equal(2.0, CDbl(Leer("SELECT Cantidad FROM FacturasDetalle WHERE idFactura = @p0", idFactura)))
    End Sub

    <Fact>
    Public Sub UnaCotizacionPasaALaCajaYQuedaLigadaAlTicket()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim idCliente As Integer = CInt(Leer("SELECT TOP 1 idCliente FROM Predeterminados"))
        Dim idCotizacion As Integer = Id("INSERT INTO Cotizaciones (idEmpresa, idCliente, NumeroCotizacion, Fecha, Total, Estatus) VALUES (1, @p0, 77, GETDATE(), 23.2, 'A')", idCliente)
        Leer("INSERT INTO CotizacionesDetalle (idCotizacion, idProducto, Cantidad, Precio, PorcentajeDescuento, IvaDetalle, PorcientoIVA, PrecioFinal, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, DescuentoDetalle, TotalDetalle) " &
             "SELECT @p0, idProducto, 2, 10, 0, 3.2, 0.16, 11.6, 20, 20, 0, 23.2 FROM Productos WHERE Identificador = @p1", idCotizacion, codigo)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            Modales(Sub() GetType(frmPuntodeVenta).GetMethod("frmPuntodeVenta_KeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(venta, {venta, New KeyEventArgs(Keys.Control Or Keys.T)}),
                    Con(Of frmConvertirVariasCotizacionesTicket)(Sub(c)
                                                                     c.dgDocumentos.ClearSelection()
                                                                     c.dgDocumentos.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("idCotizacion").Value) = idCotizacion).Selected = True
                                                                     c.btnAceptar.PerformClick()
                                                                 End Sub))
            Assert.Equal(1, venta.dgDetalle.Rows.Count)
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            Modales(Sub() venta.btnGuardar.PerformClick(), Cobrando(Nothing))
        End Using
        Dim idFactura As Integer = CInt(Leer("SELECT idFactura FROM Cotizaciones WHERE idCotizacion = @p0", idCotizacion))
        Assert.Equal(idTipoDocumento, CInt(Leer("SELECT idTipoDocumento FROM Facturas WHERE idFactura = @p0", idFactura)))
        Assert.Equal(23.2, CDbl(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)), 2)
        Assert.Equal(18.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE Identificador = @p0", codigo)))
    End Sub

    <Fact>
    Public Sub UnPedidoDelClientePasaALaCajaYQuedaLigadoAlTicket()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim idPedido As Integer = Id("INSERT INTO PedidosCliente (idEmpresa, idCliente, NumeroPedidoCliente, Fecha, SubTotalAntesDescuento, ImporteDescuento, ImporteIVA, ImporteIEPS, Estatus) " &
                                    "SELECT 1, idCliente, 88, GETDATE(), 30, 0, 4.8, 0, 'A' FROM Predeterminados")
        Leer("INSERT INTO PedidosClienteDetalle (idPedidoCliente, idProducto, Cantidad, Precio, PorcentajeDescuento, IvaDetalle, PorcientoIVA, PrecioFinal, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, DescuentoDetalle, TotalDetalle) " &
             "SELECT @p0, idProducto, 3, 10, 0, 4.8, 0.16, 11.6, 30, 30, 0, 34.8 FROM Productos WHERE Identificador = @p1", idPedido, codigo)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            Modales(Sub() GetType(frmPuntodeVenta).GetMethod("frmPuntodeVenta_KeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(venta, {venta, New KeyEventArgs(Keys.Control Or Keys.D)}),
                    Con(Of frmConvertirPedidoClienteEnTicket)(Sub(c)
                                                                  c.dgDocumentos.CurrentCell = c.dgDocumentos.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("idPedidoCliente").Value) = idPedido).Cells("Pedido")
                                                                  c.btnAceptar.PerformClick()
                                                              End Sub))
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            Modales(Sub() venta.btnGuardar.PerformClick(), Cobrando(Nothing))
        End Using
        Dim idFactura As Integer = CInt(Leer("SELECT idFactura FROM PedidosCliente WHERE idPedidoCliente = @p0", idPedido))
        Assert.Equal(34.8, CDbl(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0 AND idTipoDocumento = @p1", idFactura, idTipoDocumento)), 2)
        Assert.Equal(17.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE Identificador = @p0", codigo)))
    End Sub

    <Fact>
    Public Sub UnTicketAnteriorSePrecargaYSeVendeOtraVez()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim idAnterior As Integer = VenderTicket(idTipoDocumento, codigo, "2")
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            Modales(Sub() GetType(frmPuntodeVenta).GetMethod("frmPuntodeVenta_KeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(venta, {venta, New KeyEventArgs(Keys.Control Or Keys.F)}),
                    Con(Of frmPreCargarTicket)(Sub(p)
                                                   p.cbTipoDocumento.SelectedValue = idTipoDocumento
                                                   p.txtFolioFactura.Text = CStr(Leer("SELECT Folio FROM Facturas WHERE idFactura = @p0", idAnterior))
                                                   p.btnAceptar.PerformClick()
                                               End Sub))
            Assert.Equal(1, venta.dgDetalle.Rows.Count)
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            Modales(Sub() venta.btnGuardar.PerformClick(), Cobrando(Nothing))
        End Using
        Dim idNuevo As Integer = CInt(Leer("SELECT MAX(idFactura) FROM Facturas WHERE idTipoDocumento = @p0", idTipoDocumento))
        Assert.NotEqual(idAnterior, idNuevo)
        Assert.Equal(23.2, CDbl(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idNuevo)), 2)
        Assert.Equal(16.0, CDbl(Leer("SELECT Existencia FROM Productos WHERE Identificador = @p0", codigo)))
    End Sub

    ''' <summary>A zone with one free table, and a waiter who may charge.</summary>
    Private Function NuevaMesa(ByRef idZona As Integer, ByRef idMesero As Integer) As Integer
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6)
        idZona = Id("INSERT INTO RestaurantZonaMesas (Nombre, Estatus) VALUES (@p0, 'A')", "Terraza " & n)
        idMesero = Id("INSERT INTO RestaurantMeseros (Nombre, Estatus, PuedeCobrar, PuedeImprimirCuenta, Administrador, EditarArticulo, EliminarArticulo) VALUES (@p0, 'A', 1, 1, 0, 0, 0)", "Mesero " & n)
        Return Id("INSERT INTO RestaurantMesas (Nombre, Estatus, idZona, cantidadPersonas) VALUES (@p0, 'A', @p1, 0)", "Mesa " & n, idZona)
    End Function

    Private Shared Function Boton(ByVal panel As Control, ByVal tag As Integer) As Button
        Return panel.Controls.OfType(Of Button)().Single(Function(b) CInt(b.Tag) = tag)
    End Function

    <Fact>
    Public Sub UnaMesaSeAbrePideYCierraEnUnTicket()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim idZona, idMesero As Integer
        Dim idMesa As Integer = NuevaMesa(idZona, idMesero)
        fnDatosMesero(idMesero)
        Using mesas As New frmZonasMesas(idMesero, "Mesero")
            mesas.Show()
            Application.DoEvents()
            Boton(mesas.panelZonas, idZona).PerformClick()
            Boton(mesas.panelMesas, idMesa).PerformClick()
            Modales(Sub() mesas.btnComanda.PerformClick(),
                    Todos(Con(Of frmCantidadPersonas)(Sub(p) p.btnAceptar.PerformClick()),
                          Con(Of frmComandero)(Sub(c)
                                                   c.txtBuscar.Text = codigo
                                                   c.txtCantidad.Text = "3"
                                                   c.btnAgregar.PerformClick()
                                                   c.btnEnviar.PerformClick()
                                               End Sub)))
            Dim idCuenta As Integer = CInt(Leer("SELECT idCuenta FROM RestaurantCuenta WHERE idMesa = @p0 AND Estatus = 'A'", idMesa))
            Assert.Equal(34.8, CDbl(Leer("SELECT Total FROM RestaurantCuenta WHERE idCuenta = @p0", idCuenta)), 2)
            Assert.Equal(idMesero, CInt(Leer("SELECT dbo.fnRestaurantMesaOcupada(@p0)", idMesa)))

            Boton(mesas.panelMesas, idMesa).PerformClick()
            Modales(Sub() mesas.btnCerrarCuenta.PerformClick(),
                    Todos(Con(Of frmCerrarCuenta)(Sub(c) c.btnCobrar.PerformClick()),
                          Con(Of frmPuntodeVenta)(Sub(v)
                                                      v.cbTipoDocumento.SelectedValue = idTipoDocumento
                                                      v.btnGuardar.PerformClick()
                                                  End Sub),
                          Cobrando(Nothing)))
            Dim idFactura As Object = Leer("SELECT idFactura FROM RestaurantCuenta WHERE idCuenta = @p0 AND Estatus = 'C'", idCuenta)
            Assert.NotNull(idFactura)
            Assert.Equal(idTipoDocumento, CInt(Leer("SELECT idTipoDocumento FROM Facturas WHERE idFactura = @p0", idFactura)))
            Assert.Equal(3.0, CDbl(Leer("SELECT SUM(Cantidad) FROM FacturasDetalle WHERE idFactura = @p0", idFactura)))
            Assert.Equal(34.8, CDbl(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)), 2)
            Assert.Equal(0, CInt(Leer("SELECT dbo.fnRestaurantMesaOcupada(@p0)", idMesa)))
        End Using
    End Sub

    ''' <summary>Answers Yes to a question box.</summary>
    Private Shared Function ContestandoSi() As Func(Of Form, Boolean)
        Return Function(f)
                   Dim si As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                   If si Is Nothing Then Return False
                   f.BeginInvoke(Sub() si.PerformClick())
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub UnaCuentaImpresaCierraLaMesaALasComandasYElAdministradorLaReabre()
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim idZona, idMesero As Integer
        Dim idMesa As Integer = NuevaMesa(idZona, idMesero)
        Leer("UPDATE RestaurantMeseros SET Administrador = 1 WHERE idMesero = @p0", idMesero)
        Dim idCuenta As Integer = Id("INSERT INTO RestaurantCuenta (Estatus, idMesa, idFactura, Fecha, Total, idMesero) VALUES ('A', @p0, 0, GETDATE(), 23.2, @p1)", idMesa, idMesero)
        Leer("INSERT INTO RestaurantComanda (idCuenta, Estatus, idProducto, Cantidad, PrecioFinal) SELECT @p0, 'A', idProducto, 2, 11.6 FROM Productos WHERE Identificador = @p1", idCuenta, codigo)
        fnDatosMesero(idMesero)
        Using mesas As New frmZonasMesas(idMesero, "Mesero")
            mesas.Show()
            Application.DoEvents()
            Boton(mesas.panelZonas, idZona).PerformClick()
            Boton(mesas.panelMesas, idMesa).PerformClick()
            Assert.True(mesas.btnComanda.Enabled)
            Modales(Sub() mesas.btnCerrarCuenta.PerformClick(),
                    Con(Of frmCerrarCuenta)(Sub(c)
                                                Assert.Equal("Total: " & Format(23.2, "c"), c.lblTotal.Text)
                                                c.btnImprimirCuenta.PerformClick()
                                            End Sub))
            Assert.Equal("P", CStr(Leer("SELECT Estatus FROM RestaurantCuenta WHERE idCuenta = @p0", idCuenta)))
            Boton(mesas.panelMesas, idMesa).PerformClick()
            Assert.False(mesas.btnComanda.Enabled)

            Modales(Sub() mesas.btnMasOpciones.PerformClick(),
                    Todos(Con(Of frmMasOpciones)(Sub(o) o.btnReabrirMesa.PerformClick()),
                          Con(Of frmreAbrirMesa)(Sub(r)
                                                     r.dgOrigen.CurrentCell = r.dgOrigen.Rows.Cast(Of DataGridViewRow)().
                                                         Single(Function(x) CInt(x.Cells("idCuenta").Value) = idCuenta).Cells("Mesa")
                                                     r.btnGuardar.PerformClick()
                                                 End Sub),
                          ContestandoSi()))
            Assert.Equal("A", CStr(Leer("SELECT Estatus FROM RestaurantCuenta WHERE idCuenta = @p0", idCuenta)))
            Boton(mesas.panelMesas, idMesa).PerformClick()
            Assert.True(mesas.btnComanda.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ReabrirUnaCuentaCerradaDejaCerradasLasDemasDeLaMesa()
        Dim idZona, idMesero As Integer
        Dim idMesa As Integer = NuevaMesa(idZona, idMesero)
        Dim cuentas As Integer() = {Id("INSERT INTO RestaurantCuenta (Estatus, idMesa, idFactura, Fecha, Total, idMesero) VALUES ('P', @p0, 0, GETDATE(), 10, @p1)", idMesa, idMesero),
                                    Id("INSERT INTO RestaurantCuenta (Estatus, idMesa, idFactura, Fecha, Total, idMesero) VALUES ('P', @p0, 0, GETDATE(), 20, @p1)", idMesa, idMesero)}
        Using r As New frmreAbrirMesa
            r.Show()
            Application.DoEvents()
            r.dgOrigen.CurrentCell = r.dgOrigen.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CInt(x.Cells("idCuenta").Value) = cuentas(1)).Cells("Mesa")
            Modales(Sub() r.btnGuardar.PerformClick(), ContestandoSi())
        End Using
        Assert.Equal({"P", "A"}, cuentas.Select(Function(c) CStr(Leer("SELECT Estatus FROM RestaurantCuenta WHERE idCuenta = @p0", c))).ToArray())
    End Sub

    <Fact>
    Public Sub UnaMesaOcupadaNoLaTomaOtroMesero()
        Dim idTipoDocumento As Integer
        Sembrar(idTipoDocumento)
        Dim idZona, idMesero As Integer
        Dim idMesa As Integer = NuevaMesa(idZona, idMesero)
        Leer("INSERT INTO RestaurantCuenta (Estatus, idMesa, idFactura, Fecha, Total, idMesero) VALUES ('A', @p0, 0, GETDATE(), 0, @p1)", idMesa, idMesero)
        Dim otro As Integer = Id("INSERT INTO RestaurantMeseros (Nombre, Estatus, PuedeCobrar, Administrador) VALUES ('Otro', 'A', 1, 0)")
        fnDatosMesero(otro)
        Using mesas As New frmZonasMesas(otro, "Otro")
            mesas.Show()
            Application.DoEvents()
            Boton(mesas.panelZonas, idZona).PerformClick()
            Dim nombre As String = CStr(Leer("SELECT Nombre FROM RestaurantMeseros WHERE idMesero = @p0", idMesero))
            Assert.Equal({"Mesa asignada al mesero: " & nombre}, Modales(Sub() Boton(mesas.panelMesas, idMesa).PerformClick(), Todos()))
            Assert.False(mesas.btnComanda.Enabled)
            Assert.False(mesas.btnCerrarCuenta.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Opens Catálogos > Restaurante > the item in the main window, for a user given the restaurant
    ''' module and its catalogs, and works the catalog it shows.
    ''' </summary>
    Private Sub EnElCatalogo(Of T As Form)(ByVal item As String, ByVal accion As Action(Of T))
        Dim restaurante As String = CStr(Leer("SELECT ISNULL(ModuloRestaurante,'0') FROM CONTA_Configuracion WHERE idEmpresa = 1"))
        Leer("UPDATE CONTA_Configuracion SET ModuloRestaurante = '1' WHERE idEmpresa = 1")
        Dim usuario As Integer = idUsuario
        Dim dados As New List(Of Integer)
        For Each tag As Integer In {9, 910, 9101, 9102, 9103, 9104, 9105, 9106}
            If CInt(Leer("SELECT COUNT(*) FROM UsuarioPermisos WHERE idUsuario = @p0 AND tagMenu = @p1", usuario, tag)) = 0 Then
                Leer("INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@p0, @p1)", usuario, tag)
                dados.Add(tag)
            End If
        Next
        Try
            Using principal As frmPrincipal = InicioTests.AbrirPrincipal("a", "a")
                Dim opcion As ToolStripMenuItem = InicioTests.Anfitrion(CType(principal.rmenuPrincipal, MenuStrip).Items, item)
                Assert.True(opcion.Available)
                opcion.PerformClick()
                accion(principal.MdiChildren.OfType(Of T)().Single())
            End Using
        Finally
            Leer("UPDATE CONTA_Configuracion SET ModuloRestaurante = @p0 WHERE idEmpresa = 1", restaurante)
            ContaConfiguracion.ModuloRestaurante = restaurante
            For Each tag As Integer In dados
                Leer("DELETE FROM UsuarioPermisos WHERE idUsuario = @p0 AND tagMenu = @p1", usuario, tag)
            Next
        End Try
    End Sub

    ''' <summary>Saves what the catalog holds and returns the messages shown.</summary>
    Private Shared Function Guardando(ByVal guardar As Button) As List(Of String)
        Return Modales(Sub() guardar.PerformClick(), Todos())
    End Function

    <Fact>
    Public Sub UnaZonaDelCatalogoSaleEnElComanderoYNoSeRepite()
        Dim otra, idMesero As Integer
        NuevaMesa(otra, idMesero)
        Dim zona As String = "Salón " & Guid.NewGuid().ToString("N").Substring(0, 6)
        EnElCatalogo(Of frmRestaurantZonasMesas)("rmenuRestaurantZonasMesas",
            Sub(c)
                For i As Integer = 1 To 2
                    c.txtNombre.Text = zona
                    c.cbEstatus.SelectedValue = "A"
                    Assert.Equal(If(i = 1, {}, {"Zona existe."}), Guardando(c.btnGuardar))
                Next
            End Sub)
        Dim idZona As Integer = CInt(Leer("SELECT idZona FROM RestaurantZonaMesas WHERE Nombre = @p0", zona))
        fnDatosMesero(idMesero)
        Using mesas As New frmZonasMesas(idMesero, "Mesero")
            mesas.Show()
            Application.DoEvents()
            Assert.Equal(zona, Boton(mesas.panelZonas, idZona).Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnaMesaDelCatalogoSaleEnSuZonaYNoSeRepiteEnElla()
        Dim idZona, idMesero As Integer
        NuevaMesa(idZona, idMesero)
        Dim mesa As String = "Mesa " & Guid.NewGuid().ToString("N").Substring(0, 6)
        EnElCatalogo(Of frmRestaurantMesas)("rmenuRestaurantMesas",
            Sub(c)
                For i As Integer = 1 To 2
                    c.txtNombre.Text = mesa
                    c.cbZona.SelectedIndex = c.cbZona.FindStringExact(CStr(Leer("SELECT Nombre FROM RestaurantZonaMesas WHERE idZona = @p0", idZona)))
                    c.cbEstatus.SelectedValue = "A"
                    Assert.Equal(If(i = 1, {}, {"Mesa existe en la zona."}), Guardando(c.btnGuardar))
                Next
            End Sub)
        Dim idMesa As Integer = CInt(Leer("SELECT idMesa FROM RestaurantMesas WHERE Nombre = @p0 AND idZona = @p1", mesa, idZona))
        fnDatosMesero(idMesero)
        Using mesas As New frmZonasMesas(idMesero, "Mesero")
            mesas.Show()
            Application.DoEvents()
            Boton(mesas.panelZonas, idZona).PerformClick()
            Assert.Equal(mesa, Boton(mesas.panelMesas, idMesa).Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnaZonaDeImpresionDelCatalogoSeOfreceYNoSeRepite()
        Dim zona As String = "Cocina " & Guid.NewGuid().ToString("N").Substring(0, 6)
        EnElCatalogo(Of frmRestaurantZonasImpresion)("rmenuRestaurantZonasImpresion",
            Sub(c)
                For i As Integer = 1 To 2
                    c.txtNombre.Text = zona
                    Assert.Equal(If(i = 1, {}, {"Zona de impresión existe."}), Guardando(c.btnGuardar))
                Next
            End Sub)
        Using lista As New ComboBox
            FillZonaImpresion(lista)
            Assert.Contains(zona, CType(lista.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Nombre"))))
        End Using
    End Sub

    <Fact>
    Public Sub UnMeseroDelCatalogoRecibeSusPermisosYNoSeRepite()
        Dim nombre As String = "Mesero " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim abierto As String = Nothing
        EnElCatalogo(Of frmRestaurantMeseros)("rmenuRestaurantMeseros",
            Sub(c)
                For i As Integer = 1 To 2
                    c.txtNombre.Text = nombre
                    c.cbEstatus.SelectedValue = "A"
                    Assert.Equal(If(i = 1, {}, {"Mesero existe."}), Guardando(c.btnGuardar))
                Next
                c.btnLimpiar.PerformClick()
                Dim fila As DataGridViewRow = c.dgMeseros.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("Nombre").Value) = nombre)
                c.dgMeseros.CurrentCell = fila.Cells("Nombre")
                GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).
                    Invoke(c.dgMeseros, {New DataGridViewCellEventArgs(fila.Cells("Nombre").ColumnIndex, fila.Index)})
                Modales(Sub() c.btnPermisos.PerformClick(),
                        Todos(Con(Of frmMeserosPermisos)(Sub(p)
                                                             abierto = p.txtidMesero.Text & " " & p.txtNombreMesero.Text
                                                             p.cbPuedeCobrar.SelectedValue = "1"
                                                             p.btnGuardarMenu.PerformClick()
                                                         End Sub)))
            End Sub)
        Dim idMesero As Integer = CInt(Leer("SELECT idMesero FROM RestaurantMeseros WHERE Nombre = @p0", nombre))
        Assert.Equal(idMesero & " " & nombre, abierto)
        fnDatosMesero(idMesero)
        Assert.Equal("1", CStr(DatosMesero.PuedeCobrar))
    End Sub

    ''' <summary>Puts a new product in the complement or modifier catalog twice; returns its id.</summary>
    Private Function ProductoEnCatalogo(Of T As Form)(ByVal item As String, ByVal repetido As String) As Integer
        Dim idTipoDocumento As Integer
        Dim codigo As String = Sembrar(idTipoDocumento)
        Dim producto As String = CStr(Leer("SELECT Producto FROM Productos WHERE Identificador = @p0", codigo))
        EnElCatalogo(Of T)(item,
            Sub(c)
                Dim lista As ComboBox = CType(c.Controls("cbProducto"), ComboBox)
                For i As Integer = 1 To 2
                    lista.SelectedIndex = lista.FindStringExact(producto)
                    Assert.Equal(If(i = 1, {}, {repetido}), Guardando(CType(c.Controls.Find("btnGuardar", True)(0), Button)))
                Next
            End Sub)
        Return CInt(Leer("SELECT idProducto FROM Productos WHERE Identificador = @p0", codigo))
    End Function

    <Fact>
    Public Sub UnComplementoDelCatalogoSeOfreceEnLaComandaYNoSeRepite()
        Dim idProducto As Integer = ProductoEnCatalogo(Of frmRestaurantComplementos)("rmenuRestaurantComplementos", "El producto ya es complemento.")
        Using complementos As New frmRestaurantComplemento(idProducto)
            complementos.Show()
            Application.DoEvents()
            Assert.NotNull(Boton(complementos.panelProductos, idProducto))
        End Using
    End Sub

    <Fact>
    Public Sub UnModificadorDelCatalogoSeOfreceEnLaComandaYNoSeRepite()
        Dim idProducto As Integer = ProductoEnCatalogo(Of frmRestaurantModificadores)("rmenuRestaurantModificadores", "El producto ya es modificador.")
        Using modificadores As New frmRestaurantModificador(idProducto)
            modificadores.Show()
            Application.DoEvents()
            Assert.NotNull(Boton(modificadores.panelProductos, idProducto))
        End Using
    End Sub

    <Fact>
    Public Sub LosCatalogosDelRestauranteNoGuardanUnaListaSinElegir()
        Dim mesa As String = "Mesa " & Guid.NewGuid().ToString("N").Substring(0, 6)
        EnElCatalogo(Of frmRestaurantMesas)("rmenuRestaurantMesas",
            Sub(c)
                c.txtNombre.Text = mesa
                c.cbEstatus.SelectedValue = "A"
                Assert.Equal({"Seleccione zona."}, Guardando(c.btnGuardar))
            End Sub)
        EnElCatalogo(Of frmRestaurantComplementos)("rmenuRestaurantComplementos", Sub(c) Assert.Equal({"Seleccione producto."}, Guardando(c.btnGuardar)))
        EnElCatalogo(Of frmRestaurantModificadores)("rmenuRestaurantModificadores", Sub(c) Assert.Equal({"Seleccione producto."}, Guardando(c.btnGuardar)))
        Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM RestaurantMesas WHERE Nombre = @p0", mesa)))
    End Sub

    <Fact>
    Public Sub UnaRecargaSeVendeConSaldoYSinSaldoSeRechaza()
        Dim idTipoDocumento As Integer
        Sembrar(idTipoDocumento)
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "jalvito-recargas-" & Guid.NewGuid().ToString("N"))
        Dim puerto As Integer = Programa.PuertoLibre()
        Dim dll As String = GetType(PuntoVentaTests).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().
            First(Function(a) a.Key = "RecargasStandIn").Value
        Dim ajustes = jalviTo.My.MySettings.Default
        Dim url As Object = ajustes("RecargasURL")
        Using servidor As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {puerto} ""{carpeta}""") With {.UseShellExecute = False})
            Try
                Programa.EsperarPuerto(puerto, servidor)
                ajustes("RecargasURL") = $"http://127.0.0.1:{puerto}/app/api/"
                Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 6)
                Leer("INSERT INTO SERVICIOS_Productos (BolsaID, Bolsa, Carrier, Codigo, Descripcion, Precio, Categoria) VALUES ('1', 'Tiempo aire', @p0, 'T50', 'Recarga 50', 50, 'Recargas')", "Carrier " & n)

                Using cuenta As New frmRecargas
                    cuenta.Show()
                    Application.DoEvents()
                    If cuenta.btnRegistrar.Enabled Then
                        Modales(Sub() cuenta.btnRegistrar.PerformClick(),
                                Con(Of frmRecargasRegistro)(Sub(r)
                                                                r.txtNombre.Text = "Ana"
                                                                r.txtApellidos.Text = "Pérez"
                                                                r.txteMail.Text = "ana@tienda.example"
                                                                r.txtTelefono.Text = "5512345678"
                                                                r.btnRegistrarCuenta.PerformClick()
                                                            End Sub))
                    End If
                    Assert.True(cuenta.btnAbonar.Enabled)
                    cuenta.cbBolsa.SelectedIndex = 0
                    cuenta.txtImporte.Text = "80"
                    Assert.Empty(Modales(Sub() cuenta.btnAbonar.PerformClick(), Todos()))
                End Using

                Using captura As New frmRecargasCaptura
                    captura.Show()
                    Application.DoEvents()
                    captura.cbBolsa.SelectedValue = "1"
                    Dim fila As DataGridViewRow = captura.dgProductos.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("Carrier").Value) = "Carrier " & n)
                    captura.dgProductos.CurrentCell = fila.Cells("Descripcion")
                    Dim vender = Function() Modales(Sub() captura.btnVender.PerformClick(),
                                                    Todos(Con(Of frmRecargaReferencia)(Sub(r)
                                                                                           r.txtReferencia1.Text = "5598765432"
                                                                                           r.txtReferencia2.Text = "5598765432"
                                                                                           r.btnAceptar.PerformClick()
                                                                                       End Sub),
                                                          Con(Of frmCobroRecarga)(Sub(c)
                                                                                      c.cbFormaPago.SelectedValue = "01"
                                                                                      c.btnGuardar.PerformClick()
                                                                                  End Sub)))
                    Dim consulta As String = "SELECT COUNT(*) FROM OperacionCaja WHERE Operacion = 'Recarga' AND NotaVenta LIKE @p0"
                    Assert.DoesNotContain(vender(), Function(t) t.StartsWith("Saldo"))
                    Assert.Equal(1, CInt(Leer(consulta, "Carrier " & n & " 5598765432 Folio %")))
                    Assert.Equal(50.0, CDbl(Leer("SELECT Importe FROM OperacionCaja WHERE Operacion = 'Recarga' AND NotaVenta LIKE @p0", "Carrier " & n & "%")))

                    Assert.Contains(vender(), Function(t) t.StartsWith("Saldo insuficiente"))
                    Assert.Equal(1, CInt(Leer(consulta, "Carrier " & n & " 5598765432 Folio %")))
                End Using
            Finally
                ajustes("RecargasURL") = url
                servidor.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UnCobroDeRecargaSinImporteRecibidoSeRechaza()
        Using cobro As New frmCobroRecarga(50)
            cobro.Show()
            Application.DoEvents()
            cobro.cbFormaPago.SelectedValue = "01"
            cobro.txtRecibido.Text = ""
            ' The refusal puts 0.00 in the received box; saving that again is refused too.
            For vez As Integer = 1 To 2
                Assert.Equal({"Fondo insuficiente."}, Modales(Sub() cobro.btnGuardar.PerformClick(), Function(f) False))
                Assert.False(PagoRecargaCorrecto)
            Next
        End Using
    End Sub

End Class
