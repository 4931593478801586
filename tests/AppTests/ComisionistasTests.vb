Imports System.Data.SqlClient
Imports System.IO
Imports jalviTo
Imports Xunit

''' <summary>
''' Sales, the agent's goal screen and what it opens: the month's margin by product family, the invoices of one
''' family, and the works status of a quote in the quotes of the period.
''' </summary>
<Collection("Programa")>
Public Class ComisionistasTests
    Implements IDisposable

    Private ReadOnly programa As Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ''' <summary>The forms run under the culture frmPrincipal_Load sets: their amounts go through it.</summary>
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

    <Fact>
    Public Sub GoalScreenRecalculatesTheMarginByFamilyAndListsAFamilysPaidInvoices()
        Dim nombre As String = "Fam" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idComisionista As Integer = CInt(programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus, Meta, PorcientoPagoComisiones) VALUES (@n, @n, 1, @e, 'A', 1000, 80); SELECT SCOPE_IDENTITY()",
                                                           New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        Dim idCliente As Integer = CInt(programa.Valor("INSERT INTO Cliente (Nombre, RFC, idEmpresa, Estatus) VALUES (@n, 'XAXX010101000', @e, 'A'); SELECT SCOPE_IDENTITY()",
                                                      New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        Dim vidrio As Integer = Producto(nombre & "-Vidrio")
        Dim herraje As Integer = Producto(nombre & "-Herraje")
        ' Paid in full: margins (100 - 60) x 3 = 120 and (50 - 20) x 1 - 5 = 25. Paid in part: not counted anywhere.
        Dim pagada As Integer = Factura(idCliente, idComisionista, 345, {vidrio, 3, 100, 60, 0}, {herraje, 1, 50, 20, 5})
        Factura(idCliente, idComisionista, 40, {vidrio, 1, 100, 0, 0})
        Dim familias As New List(Of String)
        Dim acumulados As New List(Of String)
        Dim avisos As New List(Of String)
        Dim productos As New List(Of String)
        Dim abiertos As New List(Of String)
        Dim frm As frmComisionista = jalviTo.My.MyProject.Forms.frmComisionista
        Try
            frm.Show()
            frm.btnBuscar.PerformClick()
            Dim fila As Integer = frm.dgComisionistas.Rows.Cast(Of DataGridViewRow)().First(Function(r) nombre.Equals(r.Cells("CodigoComisionista").Value)).Index
            frm.dgComisionistas.CurrentCell = frm.dgComisionistas.Rows(fila).Cells("Nombre")
            VentasTests.Evento(frm.dgComisionistas, "OnCellClick", New DataGridViewCellEventArgs(frm.dgComisionistas.Columns("Nombre").Index, fila))
            VentasTests.Modales(Sub() VentasTests.Evento(frm.txtPrecioMeta, "OnDoubleClick", EventArgs.Empty),
                Function(f)
                    Dim meta As frmComisionistaMeta = TryCast(f, frmComisionistaMeta)
                    If meta Is Nothing Then Return False
                    Dim g As DataGridView = meta.dgFamilias
                    familias.AddRange(VentasTests.Celdas(g, "clFamilia"))
                    meta.btnRecalcular.PerformClick()
                    acumulados.Add(meta.lblAcumulado.Text)
                    g.Rows(1).Cells("clIncluye").Value = False
                    meta.btnRecalcular.PerformClick()
                    acumulados.Add(meta.lblAcumulado.Text)
                    g.Rows(0).Cells("clIncluye").Value = False
                    avisos.AddRange(VentasTests.Mensajes(Sub() meta.btnRecalcular.PerformClick()))
                    acumulados.Add(meta.lblAcumulado.Text)
                    VentasTests.Modales(Sub() VentasTests.Evento(g, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0)),
                        Function(d)
                            Dim facturas As frmComisionistaFacturas = TryCast(d, frmComisionistaFacturas)
                            If facturas Is Nothing Then Return False
                            facturas.btnBuscar.PerformClick()
                            productos.AddRange(VentasTests.Celdas(facturas.dgFacturas, "Producto"))
                            productos.AddRange(VentasTests.Celdas(facturas.dgFacturas, "idFactura"))
                            productos.AddRange(VentasTests.Celdas(facturas.dgFacturas, "SubTotal").Select(Function(s) Format(CDec(s), "c")))
                            ' Ver: the invoice's PDF is not beside its XML, so the invoice is shown and the user told to print it.
                            VentasTests.Modales(Sub() VentasTests.Evento(facturas.dgFacturas, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0)),
                                Function(v)
                                    abiertos.Add(v.GetType().Name)
                                    Return False
                                End Function)
                            facturas.btnCerrar.PerformClick()
                            Return True
                        End Function)
                    meta.btnCerrar.PerformClick()
                    Return True
                End Function)
        Finally
            frm.Close()
        End Try
        Assert.Equal({nombre & "-Vidrio", nombre & "-Herraje"}, familias)
        Assert.Equal({Format(145, "c"), Format(120, "c"), Format(120, "c")}, acumulados)
        Assert.Equal({"Seleccione al menos una familia"}, avisos)
        Assert.Equal({nombre & "-Vidrio", CStr(pagada), Format(300, "c")}, productos)
        Assert.Equal({"frmVisualizarFactura", "MessageBoxForm"}, abiertos)
    End Sub

    <Fact>
    Public Sub QuoteStatusOfAWorksCompanyIsSetFromTheQuotesOfThePeriod()
        Dim nombre As String = "Obra" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idProceso As Integer = CInt(programa.Valor("INSERT INTO ProcesoTempladora (Color, ClaveProcesoTempladora) VALUES (@c, @n); SELECT SCOPE_IDENTITY()",
                                                      New SqlParameter("@c", Color.Red.ToArgb()), New SqlParameter("@n", nombre)))
        Dim idCotizacion As Integer = CInt(programa.Valor("INSERT INTO Cotizaciones (idEmpresa, NumeroCotizacion, Fecha, NombreCliente, SubTotalAntesDescuento, ImporteDescuento, ImporteIVA, Total) " &
                                                         "VALUES (@e, 0, GETDATE(), @n, 100, 0, 16, 116); SELECT SCOPE_IDENTITY()",
                                                         New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@n", nombre)))
        Dim obras As String = ContaConfiguracion.ControlObras
        ContaConfiguracion.ControlObras = "1"
        Dim frm As frmReporteCotizacionesPeriodo = jalviTo.My.MyProject.Forms.frmReporteCotizacionesPeriodo
        Try
            frm.Show()
            Dim fila As DataGridViewRow = frm.dgCotizaciones.Rows.Cast(Of DataGridViewRow)().First(Function(r) nombre.Equals(r.Cells("ClienteNombre").Value))
            Assert.True(frm.dgCotizaciones.Columns(0).Visible)
            VentasTests.Modales(Sub() VentasTests.Evento(frm.dgCotizaciones, "OnCellContentClick", New DataGridViewCellEventArgs(0, fila.Index)),
                Function(f)
                    Dim estatus As frmEstatusPresupuesto = TryCast(f, frmEstatusPresupuesto)
                    If estatus Is Nothing Then Return False
                    estatus.cbProcesoTempladora.SelectedValue = idProceso
                    estatus.btnAceptar.PerformClick()
                    Return True
                End Function)
            Assert.Equal(nombre, CStr(fila.Cells("Estatus").Value))
            Assert.Equal(Color.Red.ToArgb(), fila.DefaultCellStyle.BackColor.ToArgb())
            ' Searched again by that status, the quote comes back with it.
            frm.cbEstatus.SelectedValue = idProceso
            frm.btnBuscar.PerformClick()
            Assert.Equal({nombre}, VentasTests.Celdas(frm.dgCotizaciones, "Estatus"))
            Assert.Equal({nombre}, VentasTests.Celdas(frm.dgCotizaciones, "ClienteNombre"))
        Finally
            frm.Close()
            ContaConfiguracion.ControlObras = obras
        End Try
        Assert.Equal(idProceso, CInt(programa.Valor("SELECT idProceso FROM Cotizaciones WHERE idCotizacion = @c", New SqlParameter("@c", idCotizacion))))
    End Sub

    <Fact>
    Public Sub ElVendedorConMetaVeAlEntrarCuantoLlevaDelMes()
        Dim vendedor As Integer = CInt(programa.Valor("INSERT INTO Comisionista (idEmpresa, Nombre, Meta, PorcientoPagoComisiones, Estatus) VALUES (1, @n, 1000, 50, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", CatalogosTests.Unico("Meta"))))
        Dim factura As Integer = CInt(programa.Valor("INSERT INTO Facturas (idEmpresa, Fecha, Total, Estatus) VALUES (1, GETDATE(), 20000, 'A'); SELECT SCOPE_IDENTITY()"))
        programa.Valor("INSERT INTO FacturaComisionista (idfactura, idComisionista, ImporteComision) VALUES (@f, @v, 1200)", New SqlParameter("@f", factura), New SqlParameter("@v", vendedor))
        Dim usuario As String = InicioTests.NuevoUsuario(programa, 1)
        programa.Valor("UPDATE Usuarios SET idVendedor = @v WHERE Usuario = @u", New SqlParameter("@v", vendedor), New SqlParameter("@u", usuario))
        Try
            Using principal As frmPrincipal = InicioTests.AbrirPrincipal(usuario, "p")
                Dim alerta As frmComisionistaAlerta = principal.MdiChildren.OfType(Of frmComisionistaAlerta)().Single()
                Assert.Equal({Format(1000, "c"), Format(1200, "c"), "120.00%"}, {alerta.lblMeta.Text, alerta.lblAcumulado.Text, alerta.lblPorciento.Text.Replace(" ", "")})
                Assert.StartsWith("Lo lograste", alerta.lblMensaje.Text)
                principal.Close()
            End Using
        Finally
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

    ''' <summary>A product of a new family of the same name.</summary>
    Private Function Producto(ByVal nombre As String) As Integer
        ' The goal screen never counts families 81 and 114, so a new family is not given those ids.
        Dim familia As Integer
        Do
            familia = CInt(programa.Valor("INSERT INTO TipoProducto (Descripcion, TipoProducto, idEmpresa) VALUES (@n, @n, @e); SELECT SCOPE_IDENTITY()",
                                          New SqlParameter("@n", CatalogosTests.Unico(nombre)), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        Loop While familia = 81 OrElse familia = 114
        programa.Valor("UPDATE TipoProducto SET Descripcion = @n, TipoProducto = @n WHERE idTipoProducto = @f", New SqlParameter("@n", nombre), New SqlParameter("@f", familia))
        Return CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, PrecioCompra, Existencia, AplicaIVA, Estatus, idTipoProducto) VALUES (@e, @n, @n, 100, 0, 0, 0, 'A', @f); SELECT SCOPE_IDENTITY()",
                                   New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@f", familia)))
    End Function

    ''' <summary>An invoice of this month by the agent, collected up to the amount given; each line is product, quantity, price, cost, discount.</summary>
    Private Function Factura(ByVal idCliente As Integer, ByVal idVendedor As Integer, ByVal cobrado As Decimal, ParamArray lineas As Integer()()) As Integer
        Dim total As Decimal = lineas.Sum(Function(l) CDec(l(1) * l(2) - l(4)))
        Dim idFactura As Integer = CInt(programa.Valor("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@x, 'ingreso', 1); " &
                                                      "INSERT INTO Facturas (Fecha, idTipoDocumento, Estatus, Folio, idCliente, idEmpresa, Serie, SubTotalConDescuento, ImporteIVA, Total, idUsuario, idVendedor, RutaXML) " &
                                                      "VALUES (GETDATE(), SCOPE_IDENTITY(), 'A', 1, @c, @e, 'A', @t, 0, @t, @u, @v, @x); SELECT SCOPE_IDENTITY()",
                                                      New SqlParameter("@c", idCliente), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@t", total),
                                                      New SqlParameter("@u", idUsuario), New SqlParameter("@v", idVendedor), New SqlParameter("@x", Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xml"))))
        For Each l As Integer() In lineas
            programa.Valor("INSERT INTO FacturasDetalle (idFactura, idProducto, Cantidad, PrecioInicial, PrecioCompra, DescuentoDetalle, PrecioFinal, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, ImporteIVA, TotalDetalle) " &
                           "VALUES (@f, @p, @q, @i, @k, @d, @i, @q * @i, @q * @i - @d, 0, @q * @i - @d)",
                           New SqlParameter("@f", idFactura), New SqlParameter("@p", l(0)), New SqlParameter("@q", l(1)), New SqlParameter("@i", l(2)), New SqlParameter("@k", l(3)), New SqlParameter("@d", l(4)))
        Next
        programa.Valor("INSERT INTO Cobros (idFactura, idNotaVenta, Fecha, Cantidad, idUsuario) VALUES (@f, 0, GETDATE(), @t, @u)",
                       New SqlParameter("@f", idFactura), New SqlParameter("@t", cobrado), New SqlParameter("@u", idUsuario))
        Return idFactura
    End Function

End Class
