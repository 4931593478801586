Imports System.Data.SqlClient
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports jalviTo
Imports Xunit

''' <summary>
''' The sales reports and charts: a filter form with its frmImprimir* print form and PDF,
''' and a chart form, each on sales the test makes in a year of its own.
''' </summary>
<Collection("Programa")>
Public Class ReportesTests
    Implements IDisposable

    Private ReadOnly programa As Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ''' <summary>The report forms run under the culture frmPrincipal_Load sets: their dates go through it.</summary>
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
    Public Sub SalesPerClientListAndPrintTheClientsOverTheAmount()
        Dim grande As Integer = NuevoCliente("Grande")
        Dim chico As Integer = NuevoCliente("Chico")
        NuevaVenta(grande, #3/5/1991#, 700)
        NuevaVenta(grande, #3/20/1991 6:30:00 PM#, 500)
        NuevaVenta(grande, #3/21/1991#, 9999, "C")
        NuevaVenta(chico, #3/10/1991#, 100)
        NuevaVenta(chico, #4/2/1991#, 5000)
        Dim nombre As String = CStr(programa.Valor("SELECT Nombre FROM Cliente WHERE idCliente = @id", New SqlParameter("@id", grande)))

        Using reporte As New frmReporteVentasCliente
            reporte.Show()
            Application.DoEvents()
            reporte.dtpFechaInicial.Value = #3/1/1991#
            reporte.dtpFechaFinal.Value = #3/31/1991#
            ' The amount is required: without it the search stops at an error.
            reporte.txtPrecio.Text = ""
            Assert.Single(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            ' So does Imprimir, which opens no print form.
            Assert.DoesNotContain("frmImprimirReporteVentasCliente", Assert.Single(Mensajes.Atendiendo(Sub() reporte.btnImprimir.PerformClick())))

            reporte.txtPrecio.Text = "1000"
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal(nombre, fila.Cells("Nombre").Value)
            Assert.Equal(2, CInt(fila.Cells("Conteo").Value))
            Assert.Equal(1200D, CDec(fila.Cells("Total").Value))

            ' Imprimir opens the print form: its viewer shows the same row, and its report is exported
            ' to PDF as its export button does.
            Dim pdf As String = Path.Combine(Path.GetTempPath(), CatalogosTests.Unico("ventas") & ".pdf")
            Dim visor As New List(Of String)
            Dim ventanas As List(Of String) = Mensajes.Atendiendo(Sub() reporte.btnImprimir.PerformClick(), ventana:=
                Sub(f)
                    Dim impresion As frmImprimirReporteVentasCliente = CType(f, frmImprimirReporteVentasCliente)
                    Dim tabla As DataGridView = impresion.crCotizacionesPeriodo.Controls.OfType(Of DataGridView)().Single()
                    visor.AddRange(tabla.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Nombre").Value) & "=" & Val(r.Cells("Total").Value)))
                    Exportar(impresion.crCotizacionesPeriodo.ReportSource, pdf)
                End Sub)
            Assert.EndsWith(": frmImprimirReporteVentasCliente", Assert.Single(ventanas))
            Assert.Equal({nombre & "=1200"}, visor)
            Assert.True(New FileInfo(pdf).Length > 0)
            Assert.StartsWith("%PDF", File.ReadAllText(pdf))
            File.Delete(pdf)
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NewClientsReportListsTheSalesOfTheClientsRegisteredInItsDates()
        Dim nuevo As Integer = NuevoCliente("Nuevo", #5/10/1995#)
        Dim antiguo As Integer = NuevoCliente("Antiguo", #1/1/1990#)
        NuevaVenta(nuevo, #5/12/1995#, 250)
        NuevaVenta(nuevo, #5/13/1995#, 80, "C")
        NuevaVenta(antiguo, #5/15/1995#, 900)

        ' The menu opens the print form itself: it takes the dates and fills its viewer.
        Using impresion As New frmImprimirReporteClientesNuevos
            impresion.Show()
            Application.DoEvents()
            impresion.dtpFechaInicial.Value = #5/1/1995#
            impresion.dtpFechaFinal.Value = #5/31/1995#
            impresion.btnImprimir.PerformClick()
            Dim tabla As DataGridView = impresion.crVentasGlobalesAgrupadasPorCliente.Controls.OfType(Of DataGridView)().Single()
            Dim nombre As String = CStr(programa.Valor("SELECT Nombre FROM Cliente WHERE idCliente = @id", New SqlParameter("@id", nuevo)))
            Assert.Equal({nombre & "=250"}, tabla.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Nombre").Value) & "=" & Val(r.Cells("total").Value)))

            Dim pdf As String = Path.Combine(Path.GetTempPath(), CatalogosTests.Unico("nuevos") & ".pdf")
            Exportar(impresion.crVentasGlobalesAgrupadasPorCliente.ReportSource, pdf)
            Assert.StartsWith("%PDF", File.ReadAllText(pdf))
            File.Delete(pdf)
            impresion.Close()
        End Using
    End Sub

    <Fact>
    Public Sub MonthlySalesChartDrawsEachMonthOfTheYearAndItsTotal()
        Dim cliente As Integer = NuevoCliente("Grafica")
        NuevaVenta(cliente, #2/3/1992#, 120)
        NuevaVenta(cliente, #2/27/1992#, 180)
        NuevaVenta(cliente, #7/15/1992#, 450)
        NuevaVenta(cliente, #7/16/1992#, 1000, "C")
        NuevaVenta(cliente, #1/2/1993#, 77)

        Using grafica As New GraficaVentasMensuales
            grafica.Show()
            Application.DoEvents()
            grafica.dtAnio.Value = #6/1/1992#
            grafica.btnBuscar.PerformClick()
            Dim puntos = grafica.GraficaVentasMensual.Series(0).Points
            Assert.Equal({"", "Mes 2", "Mes 7"}, puntos.Select(Function(p) p.AxisLabel))
            Assert.Equal({0.0, 300.0, 450.0}, puntos.Select(Function(p) p.YValue))
            Assert.Equal("Total :  " & Format(750, "c"), grafica.tot.Text)
            grafica.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SalesOfAPeriodAddUpTheChosenRowsAndPrintOnlyThose()
        Dim tipo As Integer = TipoNoCFD("NOTA")
        Dim cliente As Integer = NuevoCliente("Periodo")
        For Each total As Decimal In {100D, 250D, 40D}
            NuevaVenta(cliente, #6/10/1983#, total, tipo:=tipo)
        Next
        NuevaVenta(cliente, #6/11/1983#, 999, "C", tipo)
        NuevaVenta(cliente, #7/1/1983#, 777, tipo:=tipo)

        Using reporte As New frmReporteVentasPeriodo
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #6/1/1983#
            reporte.dtpFechaFinal.Value = #6/30/1983#
            Elegir(reporte.cbTipoDocumento, tipo)
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim filas = reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().ToList()
            Assert.Equal({40D, 100D, 250D}, filas.Select(Function(r) CDec(r.Cells("Total").Value)).OrderBy(Function(x) x))
            ' The total is that of the rows the user selects, and only those are printed.
            For Each fila In filas.Where(Function(r) CDec(r.Cells("Total").Value) <> 40D)
                fila.Selected = True
            Next
            Assert.Equal(Format(350, "c"), reporte.txtTotal.Text)
            Assert.Equal({100.0, 250.0}, Imprimir(reporte.btnImprimir, "Total").Select(Function(v) Val(v)).OrderBy(Function(x) x))
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CancelledSalesListOnlyWhatWasCancelledInTheDates()
        ' A company with ten or more document types: this one's id holds a 0 (10, 20 ...).
        Dim tipo As Integer = TipoNoCFD("TICKET")
        While Not CStr(tipo).Contains("0")
            tipo = TipoNoCFD("TICKET")
        End While
        Dim cliente As Integer = NuevoCliente("Canceladas")
        Dim cancelada As Integer = NuevaVenta(cliente, #8/2/1983#, 60, "C", tipo)
        NuevaVenta(cliente, #8/3/1983#, 70, tipo:=tipo)
        Dim fuera As Integer = NuevaVenta(cliente, #8/4/1983#, 80, "C", tipo)
        programa.Valor("UPDATE Facturas SET FechaCancelacion = CASE WHEN idFactura = @a THEN @f1 ELSE @f2 END, MotivoCancelacion = 'Error' WHERE idFactura IN (@a, @b)",
                       New SqlParameter("@a", cancelada), New SqlParameter("@b", fuera), New SqlParameter("@f1", #8/20/1983#), New SqlParameter("@f2", #9/2/1983#))

        Using reporte As New frmReporteVentasCanceladasPeriodo
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #8/1/1983#
            reporte.dtpFechaFinal.Value = #8/31/1983#
            Elegir(reporte.cbTipoDocumento, tipo)
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal(60D, CDec(fila.Cells("Total").Value))
            Assert.Equal({60.0}, Imprimir(reporte.btnImprimir, "Total").Select(Function(v) Val(v)))
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SalesPerUserListTheChosenUsersSales()
        ' A user whose id holds a 0 (10, 20 ...), as a shop with ten users has.
        Dim nuevo = Function() CInt(programa.Valor("INSERT INTO Usuarios (idEmpresa, Usuario, Nombre, Estatus) VALUES (@e, @u, @u, 'A'); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                                   New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@u", CatalogosTests.Unico("U"))))
        Dim vendedor As Integer = nuevo()
        While Not CStr(vendedor).Contains("0")
            vendedor = nuevo()
        End While
        Dim cliente As Integer = NuevoCliente("Usuario")
        NuevaVenta(cliente, #10/5/1983#, 310, usuario:=vendedor)
        NuevaVenta(cliente, #10/6/1983#, 20, usuario:=CInt(CStr(vendedor).Replace("0", "")))

        Using reporte As New frmReporteVentasUsuario
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #10/1/1983#
            reporte.dtpFechaFinal.Value = #10/31/1983#
            Elegir(reporte.cbUsuario, vendedor)
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal(310D, CDec(fila.Cells("Total").Value))
            Assert.Equal({310.0}, Imprimir(reporte.btnImprimir, "Total").Select(Function(v) Val(v)))
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BestClientsAreRankedByWhatTheyBought()
        Dim poco As Integer = NuevoCliente("Poco")
        Dim mucho As Integer = NuevoCliente("Mucho")
        NuevaVenta(poco, #11/3/1983#, 90)
        NuevaVenta(mucho, #11/4/1983#, 500)
        NuevaVenta(mucho, #11/5/1983#, 100)
        NuevaVenta(poco, #11/6/1983#, 5000, "C")
        Dim nombre = Function(id As Integer) CStr(programa.Valor("SELECT Nombre FROM Cliente WHERE idCliente = @id", New SqlParameter("@id", id)))

        Using reporte As New frmReporteMejoresClientes
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #11/1/1983#
            reporte.dtpFechaFinal.Value = #11/30/1983#
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Assert.Equal({nombre(mucho) & "=600", nombre(poco) & "=90"},
                         reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Cliente").Value) & "=" & Val(r.Cells("Ventas").Value)))
            Assert.Equal({"600", "90"}, Imprimir(reporte.btnImprimir, "Ventas").Select(Function(v) CStr(Val(v))))
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SalesPerFamilyAreAddedUpByFamily()
        Dim cliente As Integer = NuevoCliente("Familias")
        Dim herramienta As Integer = NuevaFamilia("Herramienta"), pintura As Integer = NuevaFamilia("Pintura")
        Dim martillo As Integer = NuevoProducto(herramienta, 100, 60), brocha As Integer = NuevoProducto(pintura, 30, 10)
        Dim venta As Integer = NuevaVenta(cliente, #12/2/1983#, 260)
        NuevoDetalle(venta, martillo, 2, 100)
        NuevoDetalle(venta, brocha, 2, 30)
        NuevoDetalle(NuevaVenta(cliente, #12/3/1983#, 30), brocha, 1, 30)

        Using reporte As New frmVentasFamiliaSubFamilia
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #12/1/1983#
            reporte.dtpFechaFinal.Value = #12/31/1983#
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim familias = reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells("IdTipoProducto").Value) & "=" & Val(r.Cells("Total").Value)).ToList()
            Assert.Equal({herramienta & "=200", pintura & "=90"}, familias.OrderBy(Function(x) x))
            Assert.Equal({"200", "90"}, Imprimir(reporte.btnImprimir, "Total").Select(Function(v) CStr(Val(v))).OrderBy(Function(x) x))
            reporte.Close()
        End Using

        ' The chart of sales per family draws a slice per family for the month chosen.
        Using grafica As New GraficaVentasAgrupadas
            Abrir(grafica)
            grafica.dtAnio.Value = #12/1/1983#
            grafica.dtMes.Value = #12/1/1983#
            grafica.btnBuscar.PerformClick()
            Dim nombre = Function(id As Integer) CStr(programa.Valor("SELECT TipoProducto FROM TipoProducto WHERE idTipoProducto = @id", New SqlParameter("@id", id)))
            Assert.Equal({nombre(herramienta) & "=200", nombre(pintura) & "=90"}.OrderBy(Function(x) x),
                         grafica.GraficaVentaAgrupada.Series(0).Points.Select(Function(p) p.AxisLabel.Split("="c)(0).Trim() & "=" & p.YValue).OrderBy(Function(x) x))
            Assert.Equal("Total =  " & Format(290, "$ #,##0.00"), grafica.tot.Text)
            grafica.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CommissionReportsShowTheMarginAndTheCommissionOnIt()
        Dim familia As Integer = NuevaFamilia("Comision")
        programa.Valor("UPDATE TipoProducto SET PorcentajeComision = 10 WHERE idTipoProducto = @id", New SqlParameter("@id", familia))
        Dim producto As Integer = NuevoProducto(familia, 100, 60)

        ' Products with their commission: the margin and 10 % of it.
        Using reporte As New frmReporteProductosConComision
            Abrir(reporte)
            Elegir(reporte.cbFamilia, familia)
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal(40D, CDec(fila.Cells("utilidad").Value))
            Assert.Equal(4D, CDec(fila.Cells("ImporteComision").Value))
            reporte.Close()
        End Using

        ' Commissions per family of an agent's sales: the selected rows add up the sale, the margin and the commission.
        Dim agente As Integer = NuevoAgente()
        Dim venta As Integer = NuevaVenta(NuevoCliente("Comision"), #1/20/1984#, 300, vendedor:=agente)
        NuevoDetalle(venta, producto, 3, 100)
        Using reporte As New frmReporteVendedorComisionesFamilia
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #1/1/1984#
            reporte.dtpFechaFinal.Value = #1/31/1984#
            Elegir(reporte.cbComisionista, agente)
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Assert.Equal(1, reporte.dgFacturas.RowCount)
            reporte.dgFacturas.SelectAll()
            Assert.Equal({Format(300, "c"), Format(120, "c"), Format(6, "c")}, {reporte.txtTotalVentas.Text, reporte.txtTotalUtilidad.Text, reporte.txtTotalComisiones.Text})
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ArtisansReportListsTheSalesOfTheirProductsToAllClientsOrTheGeneralPublic()
        Dim codigo As String = CatalogosTests.Unico("ART")
        Dim proveedor As Integer = CInt(programa.Valor("INSERT INTO Proveedor (idEmpresa, CodigoProveedor, Nombre) VALUES (@e, @c, @c); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                                      New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@c", codigo)))
        Dim producto As Integer = NuevoProducto(NuevaFamilia("Artesania"), 80, 50)
        programa.Valor("UPDATE Productos SET idProveedor = @p WHERE idProducto = @id", New SqlParameter("@p", proveedor), New SqlParameter("@id", producto))
        NuevoDetalle(NuevaVenta(NuevoCliente("Artesanias"), #9/9/1985#, 160), producto, 2, 80)

        Using impresion As New frmImprimirReporteArtesanos
            Abrir(impresion)
            ' TODOS: the sale to a client with its own RFC is listed under the artisan's code.
            impresion.cbFormato.SelectedIndex = 0
            Assert.Contains(codigo & "=160", ImprimirAqui(impresion, impresion.btnImprimir, "CodigoProveedor").Zip(Visor(impresion, "Venta"), Function(c, v) c & "=" & Val(v)))
            ' Público en general: only the sales to XAXX010101000.
            impresion.cbFormato.SelectedIndex = 1
            Assert.DoesNotContain(codigo, ImprimirAqui(impresion, impresion.btnImprimir, "CodigoProveedor"))
            impresion.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SalesAgainstCollectionsChartDrawsBothByMonth()
        Dim venta As Integer = NuevaVenta(NuevoCliente("Cobros"), #2/10/1986#, 400)
        NuevaVenta(NuevoCliente("Cobros"), #2/11/1986#, 999, "C")
        programa.Valor("INSERT INTO Cobros (idFactura, Fecha, Cantidad) VALUES (@f, @d, 150)", New SqlParameter("@f", venta), New SqlParameter("@d", #3/4/1986#))

        Using grafica As New GraficaVentasVsCobros
            Abrir(grafica)
            grafica.dtAnio.Value = #1/1/1986#
            grafica.btnBuscar.PerformClick()
            Dim puntos = Function(i As Integer) grafica.VentasCobros.Series(i).Points.Select(Function(p) p.AxisLabel & "=" & p.YValue)
            Assert.Equal({"=0", "Febrero=400"}, puntos(0))
            Assert.Equal({"=0", "Marzo=150"}, puntos(1))
            grafica.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CollectionsAgainstPaymentsChartShowsWhatIsPaidAndWhatIsOwed()
        Dim venta As Integer = NuevaVenta(NuevoCliente("CobrosPagos"), #4/3/1987#, 500)
        programa.Valor("INSERT INTO Cobros (idFactura, Fecha, Cantidad) VALUES (@f, @d, 200)", New SqlParameter("@f", venta), New SqlParameter("@d", #4/9/1987#))
        Dim compra As Integer = CInt(programa.Valor("INSERT INTO Compras (idEmpresa, Fecha, Total, Estatus) VALUES (@e, @d, 300, 'A'); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                                    New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@d", #4/5/1987#)))
        programa.Valor("INSERT INTO Pagos (idCompra, Fecha, cantidad) VALUES (@c, @d, 120)", New SqlParameter("@c", compra), New SqlParameter("@d", #4/20/1987#))

        Using grafica As New GraficaCobrosVsPagos
            Abrir(grafica)
            grafica.dtAnio.Value = #4/1/1987#
            grafica.dtanio2.Value = #4/30/1987#
            grafica.btnBuscar.PerformClick()
            Assert.Equal({"=0", "Cobros Realizados=200", "Cuentas por Cobrar=300", "Pagos Realizados=120", "Cuentas por Pagar=180"},
                         grafica.GraficaCobrosPagos.Series(0).Points.Select(Function(p) p.AxisLabel & "=" & p.YValue))
            Assert.Equal("Cobros - Pagos =  " & Format(80, "$ #,##0.00"), grafica.tot.Text)
            grafica.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EveryChartOfTheChartsWindowOpensAndDraws()
        Dim abiertas As New List(Of String)
        Using graficas As New frmGraficas
            Abrir(graficas)
            For i As Integer = 1 To 8
                Dim enlace As LinkLabel = CType(graficas.Controls.Find("LinkLabel" & i, True).Single(), LinkLabel)
                Dim avisos As List(Of String) = Mensajes.Atendiendo(Sub() FacturacionTests.Manejador(graficas, "LinkLabel" & i & "_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing), enlace), ventana:=
                    Sub(f)
                        Controles(f).OfType(Of DataVisualization.Charting.Chart)().Single()
                        abiertas.Add(f.GetType().Name)
                    End Sub)
                ' Only the chart window itself: no error box.
                Assert.Single(avisos)
            Next
            graficas.Close()
        End Using
        ' Each link opens its own chart, which draws the current period's figures on opening.
        Assert.Equal(8, abiertas.Distinct().Count)
    End Sub

    <Fact>
    Public Sub MonthlySalesListTheLinesOfTheFamilyChosen()
        Dim cliente As Integer = NuevoCliente("Mensual")
        Dim lamparas As Integer = NuevaFamilia("Lamparas"), focos As Integer = NuevaFamilia("Focos")
        Dim lampara As Integer = NuevoProducto(lamparas, 50, 20), foco As Integer = NuevoProducto(focos, 8, 2)
        Dim venta As Integer = NuevaVenta(cliente, #2/14/1984#, 116)
        NuevoDetalle(venta, lampara, 2, 50)
        NuevoDetalle(venta, foco, 3, 8)
        NuevoDetalle(NuevaVenta(cliente, #2/15/1984#, 50, "C"), lampara, 1, 50)
        NuevoDetalle(NuevaVenta(cliente, #3/1/1984#, 50), lampara, 1, 50)

        Using reporte As New frmReporteVentasMensuales
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #2/1/1984#
            reporte.dtpFechaFinal.Value = #2/29/1984#
            Elegir(reporte.cbTipoProducto, lamparas)
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal({"2", "100"}, {CStr(Val(fila.Cells("Cantidad").Value)), CStr(Val(fila.Cells("Total").Value))})
            Assert.Equal({"100"}, Imprimir(reporte.btnImprimir, "Total").Select(Function(v) CStr(Val(v))))
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SalesForRoutesListTheAgentsLinesOnCredit()
        Dim tipo As Integer = TipoNoCFD("RUTA")
        Dim agente As Integer = NuevoAgente(), otro As Integer = NuevoAgente()
        Dim cliente As Integer = NuevoCliente("Ruta")
        Dim producto As Integer = NuevoProducto(NuevaFamilia("Ruta"), 30, 10)
        Dim pagada As Integer = NuevaVenta(cliente, #4/2/1984#, 60, tipo:=tipo, vendedor:=agente)
        NuevoDetalle(pagada, producto, 2, 30)
        programa.Valor("INSERT INTO Cobros (idFactura, Fecha, Cantidad) VALUES (@f, @d, 60)", New SqlParameter("@f", pagada), New SqlParameter("@d", #4/2/1984#))
        NuevoDetalle(NuevaVenta(cliente, #4/3/1984#, 90, tipo:=tipo, vendedor:=agente), producto, 3, 30)
        NuevoDetalle(NuevaVenta(cliente, #4/4/1984#, 30, tipo:=tipo, vendedor:=otro), producto, 1, 30)

        Using reporte As New frmReporteVentasParaRutas
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #4/1/1984#
            reporte.dtpFechaFinal.Value = #4/30/1984#
            Elegir(reporte.cbTipoDocumento, tipo)
            Elegir(reporte.cbComisionista, agente)
            ' Both of the agent's sales, then those on credit only.
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Assert.Equal({60D, 90D}, reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CDec(r.Cells("Total").Value)).OrderBy(Function(x) x))
            Elegir(reporte.cbPagado, -1)
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal(90D, CDec(fila.Cells("Total").Value))
            reporte.dgFacturas.SelectAll()
            Assert.Equal(Format(90, "c"), reporte.txtTotal.Text)
            Assert.Equal({"90"}, Imprimir(reporte.btnImprimir, "Total").Select(Function(v) CStr(Val(v))))
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SalesInPresentationsAreConvertedToTheUnitsTheyHold()
        Dim cliente As Integer = NuevoCliente("Conversion")
        Dim familia As Integer = NuevaFamilia("Aceite")
        Dim litro As Integer = NuevoProducto(familia, 5, 2), tambo As Integer = NuevoProducto(familia, 90, 30)
        ' A drum holds 20 litres.
        programa.Valor("INSERT INTO ProductoPresentacion (idProductoHijo, idProducto, CantidadUnidadesIncluidas, FactorExistencia) VALUES (@h, @p, 20, 20)",
                       New SqlParameter("@h", tambo), New SqlParameter("@p", litro))
        NuevoDetalle(NuevaVenta(cliente, #5/8/1984#, 270), tambo, 3, 90)

        Using reporte As New frmReporteVentasConUnidadConversion
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #5/1/1984#
            reporte.dtpFechaFinal.Value = #5/31/1984#
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal({"3", "60", "270", "180"}, {"Cantidad", "LitrosVenta", "Total", "Utilidad"}.Select(Function(c) CStr(Val(fila.Cells(c).Value))))
            ' Its Imprimir button is hidden in the designer: this report is read on screen only.
            Assert.False(reporte.btnImprimir.Visible)
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SalesWithStockShowEachLineOfTheFamilyWithWhatIsLeft()
        Dim cliente As Integer = NuevoCliente("Existencias")
        Dim familia As Integer = NuevaFamilia("Existencia")
        Dim producto As Integer = NuevoProducto(familia, 12, 6)
        programa.Valor("UPDATE Productos SET Existencia = 7 WHERE idProducto = @p", New SqlParameter("@p", producto))
        NuevoDetalle(NuevaVenta(cliente, #6/5/1984#, 48), producto, 4, 12)
        NuevoDetalle(NuevaVenta(cliente, #6/6/1984#, 12), NuevoProducto(NuevaFamilia("Otra"), 12, 6), 1, 12)

        Using reporte As New frmReportVentasConExistencias
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #6/1/1984#
            reporte.dtpFechaFinal.Value = #6/30/1984#
            Elegir(reporte.cbFamilia, familia)
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            Assert.Equal({"4", "7", "48"}, {"Cantidad", "Existencia", "Total"}.Select(Function(c) CStr(Val(fila.Cells(c).Value))))
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SalesStatisticsAddUpEachMonthOfTheDocumentType()
        Dim tipo As Integer = TipoNoCFD("ESTADISTICA")
        Dim cliente As Integer = NuevoCliente("Estadistica")
        NuevaVenta(cliente, #1/10/1985#, 100, tipo:=tipo)
        NuevaVenta(cliente, #1/20/1985#, 50, tipo:=tipo)
        NuevaVenta(cliente, #3/5/1985#, 70, tipo:=tipo)
        NuevaVenta(cliente, #3/6/1985#, 900, "C", tipo)
        NuevaVenta(cliente, #3/7/1985#, 33)

        Using impresion As New frmImprimirEstadisticasVentas
            Abrir(impresion)
            impresion.dtpFechaInicial.Value = #1/1/1985#
            impresion.dtpFechaFinal.Value = #12/31/1985#
            Elegir(impresion.cbTipoDocumento, tipo)
            Assert.Equal({"150", "70"}, ImprimirAqui(impresion, impresion.btnImprimir, "Total").Select(Function(v) CStr(Val(v))))
            impresion.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ClientsWithoutSalesAreThoseWhoBoughtNothingInTheDates()
        Dim compro As Integer = NuevoCliente("Compro"), nada As Integer = NuevoCliente("Nada")
        NuevaVenta(compro, #5/5/1985#, 10)
        NuevaVenta(nada, #5/6/1985#, 10, "C")
        NuevaVenta(nada, #7/1/1985#, 25)
        Dim nombre = Function(id As Integer) CStr(programa.Valor("SELECT Nombre FROM Cliente WHERE idCliente = @id", New SqlParameter("@id", id)))

        Using impresion As New frmImprimirReporteClientesSinVentas
            Abrir(impresion)
            impresion.dtpFechaInicial.Value = #5/1/1985#
            impresion.dtpFechaFinal.Value = #5/31/1985#
            Dim clientes As List(Of String) = ImprimirAqui(impresion, impresion.btnImprimir, "Nombre")
            Assert.Contains(nombre(nada), clientes)
            Assert.DoesNotContain(nombre(compro), clientes)
            impresion.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SalesAndProductsSoldAreGroupedUnderEachClient()
        Dim cliente As Integer = NuevoCliente("Agrupado")
        Dim producto As Integer = NuevoProducto(NuevaFamilia("Agrupado"), 15, 5)
        NuevoDetalle(NuevaVenta(cliente, #8/8/1985#, 45), producto, 3, 15)
        NuevoDetalle(NuevaVenta(cliente, #8/9/1985#, 15, "C"), producto, 1, 15)
        Dim nombre As String = CStr(programa.Valor("SELECT Nombre FROM Cliente WHERE idCliente = @id", New SqlParameter("@id", cliente)))

        Using impresion As New frmImprimirReporteVentasProductosAgrupadasPorCliente
            Abrir(impresion)
            impresion.dtpFechaInicial.Value = #8/1/1985#
            impresion.dtpFechaFinal.Value = #8/31/1985#
            Dim filas As List(Of String) = ImprimirAqui(impresion, impresion.btnImprimir, "Nombre")
            Assert.Single(filas, nombre)
            impresion.Close()
        End Using

        ' The sales themselves per client, without their products.
        Using impresion As New frmImprimirReporteVentasGlobalesAgrupadasPorCliente
            Abrir(impresion)
            impresion.dtpFechaInicial.Value = #8/1/1985#
            impresion.dtpFechaFinal.Value = #8/31/1985#
            Dim ventas As List(Of String) = ImprimirAqui(impresion, impresion.btnImprimir, "Nombre")
            Assert.Single(ventas, nombre)
            Assert.Contains("45", Visor(impresion, "Total").Select(Function(v) CStr(Val(v))))
            impresion.Close()
        End Using
    End Sub

    ''' <summary>Writes the report shown in a print form's viewer to a PDF file, as its Export_Click does.</summary>
    <Fact>
    Public Sub ElKardexYElInventarioParaContabilidadAbrenDesdeLosReportesDeInventarios()
        Dim producto As Integer = NuevoProducto(0, 20, 10)
        Dim nombre As String = CStr(programa.Valor("SELECT Producto FROM Productos WHERE idProducto = @p", New SqlParameter("@p", producto)))
        programa.Valor("UPDATE Productos SET Existencia = 5 WHERE idProducto = @p; INSERT INTO AjusteExistencias (idProducto, Cantidad, Operacion, Fecha) VALUES (@p, 5, 1, GETDATE())", New SqlParameter("@p", producto))
        Dim usuario As String = InicioTests.NuevoUsuario(programa, 4, 41, 424, 425)
        Try
            Using principal As frmPrincipal = InicioTests.AbrirPrincipal(usuario, "p")
                Dim strip As MenuStrip = CType(principal.rmenuPrincipal, MenuStrip)
                ' Kardex: its print lists the product's adjustment as an entry.
                Dim entradas As New List(Of Decimal)
                Mensajes.Atendiendo(Sub() InicioTests.Anfitrion(strip.Items, "RadMenuItem75").PerformClick(), ventana:=
                    Sub(f)
                        Dim tabla As DataGridView = CType(f, frmImprimirReporteInventariosInventarioKardex).crKardex.Controls.OfType(Of DataGridView)().Single()
                        entradas.AddRange(tabla.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells("Producto").Value) = nombre).Select(Function(r) CDec(r.Cells("Entrada").Value)))
                    End Sub)
                Assert.Equal({5D}, entradas)
                ' Inventarios para contabilidad, this month: nothing at its start, the entry, the stock valued at cost.
                InicioTests.Anfitrion(strip.Items, "RadMenuItem94").PerformClick()
                Dim reporte As frmReporteContabilidadInventarios = principal.MdiChildren.OfType(Of frmReporteContabilidadInventarios)().Single()
                Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
                Dim fila As DataGridViewRow = reporte.dgContabilidadInventarios.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("idProducto").Value) = producto)
                Assert.Equal({0D, 5D, 5D, 50D}, {"InvInicial", "Entradas", "Kardex", "Valor"}.Select(Function(c) CDec(fila.Cells(c).Value)).ToArray())
                reporte.Close()
                principal.Close()
            End Using
        Finally
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

    <Fact>
    Public Sub ElInventarioParaContabilidadCuadraLasEntradasYSalidasConLaExistencia()
        ' This month: a purchase of 10 at 6 and a return of 2 to the supplier, each logged as frmCompras logs it, a ticket
        ' of 6 at 20 and a transfer of 1 to the product in another warehouse: 1 is left in each.
        Dim producto As Integer = NuevoProducto(0, 20, 6)
        Dim ticket As Integer = CInt(programa.Valor("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@n, 'ingreso', 0); SELECT CAST(SCOPE_IDENTITY() AS int)", New SqlParameter("@n", CatalogosTests.Unico("TICKET"))))
        Dim venta As Integer = NuevaVenta(NuevoCliente("Contabilidad"), Today, 120, tipo:=ticket)
        Dim otro As Integer = CInt(programa.Valor(
            "UPDATE Productos SET idAlmacen = 1, Existencia = 1 WHERE idProducto = @p; INSERT INTO FacturasDetalle (idFactura, idProducto, Cantidad, PrecioFinal, FactorExistencia) VALUES (@f, @p, 6, 20, 1); " &
            "INSERT INTO Compras (idEmpresa, Fecha, Estatus) VALUES (@e, GETDATE(), 'A'); INSERT INTO ComprasDetalle (idCompra, idProducto, Cantidad, PrecioCompra) VALUES (SCOPE_IDENTITY(), @p, 10, 6); " &
            "INSERT INTO Compras (idEmpresa, Fecha, Estatus) VALUES (@e, GETDATE(), 'A'); INSERT INTO ComprasDetalle (idCompra, idProducto, Cantidad, PrecioCompra) VALUES (SCOPE_IDENTITY(), @p, 2, 6); " &
            "INSERT INTO AjusteExistencias (idProducto, Cantidad, Operacion, Fecha) VALUES (@p, 10, 1, GETDATE()); INSERT INTO AjusteExistencias (idProducto, Cantidad, Operacion, Fecha) VALUES (@p, 2, -1, GETDATE()); " &
            "INSERT INTO Transferencias (idEmpresa, idAlmacenOrigen, idAlmacenDestino, Fecha, Estatus) VALUES (@e, 1, 2, GETDATE(), 'A'); INSERT INTO TransferenciasDetalle (idTransferencia, idProducto, Cantidad) VALUES (SCOPE_IDENTITY(), @p, 1); " &
            "INSERT INTO Productos (idEmpresa, Producto, Identificador, PrecioCompra, Estatus, idAlmacen, Existencia) SELECT idEmpresa, Producto, Identificador, PrecioCompra, Estatus, 2, 1 FROM Productos WHERE idProducto = @p; SELECT CAST(SCOPE_IDENTITY() AS int)",
            New SqlParameter("@p", producto), New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@f", venta)))
        Using reporte As New frmReporteContabilidadInventarios
            Abrir(reporte)
            Dim cifras = Function(id As Integer)
                             Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
                             Dim fila As DataGridViewRow = reporte.dgContabilidadInventarios.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("idProducto").Value) = id)
                             Return String.Join(" ", {"InvInicial", "Entradas", "Salidas", "Kardex", "VentaPromedio"}.Select(Function(c) CDec(fila.Cells(c).Value).ToString("0.##")))
                         End Function
            ' Opening + entries - exits = stock, with the month's average sale price; a later period opens with the stock.
            Assert.Equal("0 10 9 1 20", cifras(producto))
            Assert.Equal("0 1 0 1 0", cifras(otro))
            reporte.txtAnno.Text = CStr(CInt(reporte.txtAnno.Text) + 1)
            Assert.Equal("1 0 0 1 0", cifras(producto))
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub UnRenglonDelMovimientoDeProductosImprimeLosMovimientosDeSuProductoODeSuCliente()
        Dim cliente As Integer = NuevoCliente("Movimientos")
        Dim producto As Integer = NuevoProducto(0, 20, 10)
        Dim venta As Integer = NuevaVenta(cliente, #5/6/1993#, 60)
        programa.Valor("INSERT INTO FacturasDetalle (idFactura, idProducto, Cantidad, PrecioFinal, TotalDetalle, FactorExistencia) VALUES (@f, @p, 3, 20, 60, -1)", New SqlParameter("@f", venta), New SqlParameter("@p", producto))
        Using reporte As New frmReporteMovimientoProductos
            reporte.Show()
            Application.DoEvents()
            reporte.dtpFechaInicial.Value = #5/1/1993#
            reporte.dtpFechaFinal.Value = #5/31/1993#
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = Assert.Single(reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)())
            ' Double click on the product prints its movements of the period; on the client, what it bought in it.
            For Each columna As String In {"Producto", "Cliente"}
                Dim visor As New List(Of String)
                Mensajes.Atendiendo(Sub() GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                                        Invoke(reporte.dgFacturas, {New DataGridViewCellEventArgs(reporte.dgFacturas.Columns(columna).Index, 0)}), ventana:=
                    Sub(f)
                        Dim tabla As DataGridView = f.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)().Single().Controls.OfType(Of DataGridView)().Single()
                        visor.AddRange(tabla.Rows.Cast(Of DataGridViewRow)().Select(Function(r) f.GetType().Name & ":" & CInt(r.Cells("idProducto").Value) & "x" & Val(r.Cells("Cantidad").Value)))
                    End Sub)
                Assert.Equal({If(columna = "Producto", "frmImprimirMovimientosProducto", "frmImprimirReporteMovimientosProductosCliente") & ":" & producto & "x3"}, visor)
            Next
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AClickOnTheHeaderOfAnInvoicesPaymentReceiptsOpensNothing()
        Using reporte As New frmReporteCFDiPagos(0)
            Abrir(reporte)
            Assert.Empty(Mensajes.Atendiendo(Sub() FacturacionTests.Manejador(reporte, "dgCfdiPagos_CellContentClick", New DataGridViewCellEventArgs(reporte.dgCfdiPagos.Columns("clver").Index, -1), reporte.dgCfdiPagos)))
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AClientsInvoicesListWhatIsOwedOnEach()
        Dim cliente As Integer = NuevoCliente("Adeudo")
        Dim venta As Integer = NuevaVenta(cliente, Today, 116, tipo:=TipoNoCFD("ADEUDO"))
        programa.Valor("INSERT INTO Cobros (idFactura, Cantidad, Fecha) VALUES (@f, 16, @d)", New SqlParameter("@f", venta), New SqlParameter("@d", Today))
        ' As the Reportes button of the client's row opens it: its Load lists the last month.
        Using facturas As New frmFacturasCliente(cliente, "Adeudo")
            Assert.Empty(Mensajes.Atendiendo(Sub()
                                                 facturas.Show()
                                                 Application.DoEvents()
                                             End Sub))
            Assert.Equal({"116-16=100"}, facturas.dgFacturas.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Val(r.Cells("Total").Value) & "-" & Val(r.Cells("Cobrado").Value) & "=" & Val(r.Cells("Saldo").Value)))
            facturas.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AnInvoiceWithoutItsPdfIsShownInTheFormatOfItsDocumentType()
        Dim tipo = Function(nombre As String, comprobante As String) CInt(programa.Valor("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@n, @c, 1); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                                                                        New SqlParameter("@n", CatalogosTests.Unico(nombre)), New SqlParameter("@c", comprobante)))
        Dim cliente As Integer = NuevoCliente("Visor")
        For Each venta As Integer In {NuevaVenta(cliente, #9/5/1964#, 116, tipo:=tipo("FACTURA ", "ingreso")), NuevaVenta(cliente, #9/6/1964#, 50, tipo:=tipo("PAGO ", "pago"))}
            programa.Valor("UPDATE Facturas SET RutaXML = @x WHERE idFactura = @f", New SqlParameter("@x", Path.Combine(Path.GetTempPath(), CatalogosTests.Unico("sinpdf") & ".xml")), New SqlParameter("@f", venta))
        Next
        Using reporte As New frmReporteCFDiPeriodo
            Abrir(reporte)
            reporte.dtpFechaInicial.Value = #9/1/1964#
            reporte.dtpFechaFinal.Value = #9/30/1964#
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            ' Ver on a row whose PDF is missing opens the viewer.
            Dim formatos As New List(Of String)
            For Each fila As DataGridViewRow In reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().OrderBy(Function(r) CDec(r.Cells("Total").Value)).ToList()
                Mensajes.Atendiendo(Sub() FacturacionTests.Manejador(reporte, "dgFacturas_CellContentClick", New DataGridViewCellEventArgs(0, fila.Index), reporte.dgFacturas),
                                    ventana:=Sub(f) formatos.Add(CType(f, frmVisualizarFactura).crFactura.ReportSource.GetType().Name))
            Next
            Assert.Equal({"crFacturaComplementoPago2017", FormatoCFDi().GetType().Name}, formatos)
            reporte.Close()
        End Using
    End Sub

    Private Shared Sub Exportar(ByVal fuente As Object, ByVal archivo As String)
        Dim documento As ReportDocument = CType(fuente, ReportDocument)
        Dim opciones As ExportOptions = documento.ExportOptions
        opciones.ExportDestinationOptions = New DiskFileDestinationOptions With {.DiskFileName = archivo}
        opciones.ExportDestinationType = ExportDestinationType.DiskFile
        opciones.ExportFormatType = ExportFormatType.PortableDocFormat
        documento.Export(opciones)
    End Sub

    Friend Function NuevoCliente(ByVal nombre As String, Optional ByVal registro As Date = #1/1/2000#) As Integer
        Dim rfc As String = CatalogosTests.Unico("R").PadRight(12, "X"c).Substring(0, 12)
        programa.Valor("INSERT INTO Cliente (idEmpresa, Nombre, RFC, Estatus, FechaRegistro) VALUES (@e, @n, @r, 'A', @f)",
                       New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@n", nombre & " " & rfc), New SqlParameter("@r", rfc), New SqlParameter("@f", registro))
        Return CInt(programa.Valor("SELECT idCliente FROM Cliente WHERE RFC = @r", New SqlParameter("@r", rfc)))
    End Function

    ''' <summary>A sale of the signed-in user (or the one given), with a folio, of the document type given or none.</summary>
    Friend Function NuevaVenta(ByVal idCliente As Integer, ByVal fecha As Date, ByVal total As Decimal, Optional ByVal estatus As String = "A",
                                Optional ByVal tipo As Integer = 0, Optional ByVal usuario As Integer = 0, Optional ByVal vendedor As Integer = 0) As Integer
        Return CInt(programa.Valor("INSERT INTO Facturas (idEmpresa, idCliente, Fecha, Total, SubTotalConDescuento, Estatus, Folio, idTipoDocumento, idUsuario, idVendedor) VALUES (@e, @c, @f, @t, @t, @s, 1, @d, @u, @v); SELECT CAST(SCOPE_IDENTITY() AS int)",
                       New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@c", idCliente), New SqlParameter("@f", fecha),
                       New SqlParameter("@t", total), New SqlParameter("@s", estatus), New SqlParameter("@d", If(tipo = 0, DBNull.Value, CObj(tipo))),
                       New SqlParameter("@u", If(usuario = 0, idUsuario, usuario)), New SqlParameter("@v", If(vendedor = 0, DBNull.Value, CObj(vendedor)))))
    End Function

    Friend Function NuevoAgente() As Integer
        Return CInt(programa.Valor("INSERT INTO Comisionista (idEmpresa, Nombre, Porcentaje, Estatus) VALUES (@e, @n, 5, 'A'); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                   New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@n", CatalogosTests.Unico("Agente"))))
    End Function

    Private Sub NuevoDetalle(ByVal idFactura As Integer, ByVal idProducto As Integer, ByVal cantidad As Decimal, ByVal precio As Decimal)
        programa.Valor("INSERT INTO FacturasDetalle (idFactura, idProducto, Cantidad, PrecioInicial, PrecioFinal, SubTotalConDescuentoDetalle, TotalDetalle, DescuentoDetalle) VALUES (@f, @p, @c, @u, @u, @c * @u, @c * @u, 0)",
                       New SqlParameter("@f", idFactura), New SqlParameter("@p", idProducto), New SqlParameter("@c", cantidad), New SqlParameter("@u", precio))
    End Sub

    Friend Function NuevaFamilia(ByVal nombre As String) As Integer
        Dim unico As String = CatalogosTests.Unico(nombre)
        Return CInt(programa.Valor("INSERT INTO TipoProducto (idEmpresa, Descripcion, TipoProducto) VALUES (@e, @n, @n); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                   New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@n", unico)))
    End Function

    Friend Function NuevoProducto(ByVal familia As Integer, ByVal precio As Decimal, ByVal costo As Decimal) As Integer
        Dim clave As String = CatalogosTests.Unico("P")
        Return CInt(programa.Valor("IF NOT EXISTS (SELECT 1 FROM UnidadMedida WHERE ClaveUnidadMedida = 'H87') INSERT INTO UnidadMedida (UnidadMedida, ClaveUnidadMedida) VALUES ('Pieza','H87'); " &
                                   "INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, PrecioCompra, idTipoProducto, Estatus, idUnidadMedida) VALUES (@e, @n, @n, @p, @c, @t, 'A', (SELECT MIN(idUnidadMedida) FROM UnidadMedida WHERE ClaveUnidadMedida = 'H87')); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                   New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@n", clave), New SqlParameter("@p", precio),
                                   New SqlParameter("@c", costo), New SqlParameter("@t", familia)))
    End Function

    ''' <summary>A document type that is not a CFD, with its folio row for the company, as frmEmpresaFolios makes them.</summary>
    Private Function TipoNoCFD(ByVal nombre As String) As Integer
        Dim id As Integer = CInt(programa.Valor("INSERT INTO TipoDocumento (TipoDocumento, esCFD) VALUES (@n, 0); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                                New SqlParameter("@n", CatalogosTests.Unico(nombre))))
        programa.Valor("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (@e, @t, 'N', 1, 0, 'A')",
                       New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@t", id))
        Return id
    End Function

    ''' <summary>Shows a report form as its menu item does; the search its Load runs for the current month may say nothing.</summary>
    Friend Shared Sub Abrir(ByVal frm As Form)
        Mensajes.Atendiendo(Sub()
                                frm.Show()
                                Application.DoEvents()
                            End Sub)
    End Sub

    ''' <summary>Presses Imprimir, which opens a print form: returns the values of a column in its viewer, and exports its report to a PDF.</summary>
    Private Shared Function Imprimir(ByVal boton As Button, ByVal columna As String) As List(Of String)
        Dim valores As New List(Of String)
        ' An error while the print form shows would end its modal loop at once under Mono: it is kept and reported.
        Dim errores As New List(Of String)
        Dim manejador As New Threading.ThreadExceptionEventHandler(Sub(o, e) errores.Add(e.Exception.ToString()))
        AddHandler Application.ThreadException, manejador
        Dim ventanas As List(Of String)
        Try
            ventanas = Mensajes.Atendiendo(Sub() boton.PerformClick(), ventana:=
                Sub(f) valores.AddRange(Visor(f, columna)))
        Finally
            RemoveHandler Application.ThreadException, manejador
        End Try
        Assert.Empty(errores)
        Assert.Single(ventanas)
        Return valores
    End Function

    ''' <summary>The values of a column in a form's report viewer; its report is exported to a PDF as its export button does.</summary>
    Private Shared Function Visor(ByVal frm As Form, ByVal columna As String) As List(Of String)
        Dim pdf As String = Path.Combine(Path.GetTempPath(), CatalogosTests.Unico("reporte") & ".pdf")
        Dim vista As CrystalDecisions.Windows.Forms.CrystalReportViewer = Controles(frm).OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)().Single()
        Dim valores As List(Of String) = vista.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(columna).Value)).ToList()
        Exportar(vista.ReportSource, pdf)
        Assert.StartsWith("%PDF", File.ReadAllText(pdf))
        File.Delete(pdf)
        Return valores
    End Function

    ''' <summary>Presses the Imprimir of a print form that the menu opens itself: it fills the form's own viewer.</summary>
    Private Shared Function ImprimirAqui(ByVal frm As Form, ByVal boton As Button, ByVal columna As String) As List(Of String)
        Assert.Empty(Mensajes.Atendiendo(Sub() boton.PerformClick()))
        Return Visor(frm, columna)
    End Function

    ''' <summary>Picks the item of a filled combo whose value is the one given, as a user picks it from the list.</summary>
    Friend Shared Sub Elegir(ByVal combo As ComboBox, ByVal valor As Integer)
        combo.SelectedIndex = combo.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(r) CStr(r(combo.ValueMember)) = CStr(valor))
        Assert.NotEqual(-1, combo.SelectedIndex)
    End Sub

    Private Shared Function Controles(ByVal padre As Control) As IEnumerable(Of Control)
        Return padre.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controles(c)))
    End Function

End Class
