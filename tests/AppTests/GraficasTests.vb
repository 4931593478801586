Imports System.Data.SqlClient
Imports jalviTo
Imports Xunit

''' <summary>
''' The charts of frmGraficas that ReportesTests does not draw from its own rows: daily, yearly,
''' purchases per family and income against expenses, each read from the points its query added, on sales and
''' purchases the test makes in years no other test uses.
''' </summary>
<Collection("Programa")>
Public Class GraficasTests
    Implements IDisposable

    Private ReadOnly programa As Programa
    ''' <summary>Its helpers make the rows; it sets (and puts back) the culture the chart forms run under.</summary>
    Private ReadOnly reportes As ReportesTests

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
        reportes = New ReportesTests(programa)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reportes.Dispose()
    End Sub

    <Fact>
    Public Sub DailyYearlyPurchasesAndIncomeChartsDrawTheFiguresOfTheirPeriod()
        Dim cliente As Integer = reportes.NuevoCliente("Graficas")
        Dim agente As Integer = reportes.NuevoAgente(), otro As Integer = reportes.NuevoAgente()
        reportes.NuevaVenta(cliente, #3/3/1961#, 100, vendedor:=agente)
        reportes.NuevaVenta(cliente, #3/3/1961#, 50, vendedor:=agente)
        reportes.NuevaVenta(cliente, #3/20/1961#, 300, vendedor:=agente)
        reportes.NuevaVenta(cliente, #3/5/1961#, 70, vendedor:=otro)
        reportes.NuevaVenta(cliente, #3/8/1961#, 999, "C", vendedor:=agente)
        reportes.NuevaVenta(cliente, #5/2/1962#, 400)
        reportes.NuevaVenta(cliente, #1/2/1963#, 11)
        Dim herramienta As Integer = reportes.NuevaFamilia("Herramienta"), pintura As Integer = reportes.NuevaFamilia("Pintura")
        Dim martillo As Integer = reportes.NuevoProducto(herramienta, 100, 60), brocha As Integer = reportes.NuevoProducto(pintura, 30, 10)
        Dim compra As Integer = NuevaCompra(#3/10/1961#, 200)
        NuevoDetalle(compra, martillo, 120)
        NuevoDetalle(compra, brocha, 80)
        NuevoDetalle(NuevaCompra(#4/2/1961#, 90), brocha, 90)
        NuevoDetalle(NuevaCompra(#3/12/1961#, 500, "C"), martillo, 500)
        Dim puntos = Function(serie As DataVisualization.Charting.Series) serie.Points.Select(Function(p) p.AxisLabel & "=" & p.YValue)

        ' Daily: the chosen agent's sales of the month, day by day, and their average over the days sold.
        Using grafica As New GraficaVentasDiaria
            ReportesTests.Abrir(grafica)
            grafica.dtAnio.Value = #3/1/1961#
            grafica.dtMes.Value = #3/1/1961#
            ReportesTests.Elegir(grafica.cbComisionista, agente)
            grafica.btnBuscar.PerformClick()
            Assert.Equal({"=0", "Día 3=150", "Día 20=300"}, puntos(grafica.GraficaVentasDiarias.Series(0)))
            Assert.Equal({"Total :  " & Format(450, "$ #,##0.00"), "Promedio Diario :  " & Format(225, "$ #,##0.00")}, {grafica.tot.Text, grafica.Prom.Text})
            ' A month without sales averages zero.
            grafica.dtMes.Value = #4/1/1961#
            grafica.btnBuscar.PerformClick()
            Assert.Equal({"Total :  " & Format(0, "$ #,##0.00"), "Promedio Diario :  " & Format(0, "$ #,##0.00")}, {grafica.tot.Text, grafica.Prom.Text})
            grafica.Close()
        End Using

        ' Yearly: every year from the first picker's to the second's.
        Using grafica As New GraficaVentasAnuales
            ReportesTests.Abrir(grafica)
            grafica.dtAnio.Value = #1/1/1961#
            grafica.dtanio2.Value = #12/31/1962#
            grafica.btnBuscar.PerformClick()
            Assert.Equal({"=0", "Año 1961=520", "Año 1962=400"}, puntos(grafica.GraficaVentasAnual.Series(0)))
            Assert.Equal("Total :  " & Format(920, "$ #,##0.00"), grafica.tot.Text)
            grafica.Close()
        End Using

        ' Purchases: a slice per family of the month's purchase lines, labelled with its amount.
        Using grafica As New GraficaComprasAgrupadas
            ReportesTests.Abrir(grafica)
            grafica.dtAnio.Value = #3/1/1961#
            grafica.dtMes.Value = #3/1/1961#
            grafica.btnBuscar.PerformClick()
            Dim nombre = Function(id As Integer) CStr(programa.Valor("SELECT TipoProducto FROM TipoProducto WHERE idTipoProducto = @id", New SqlParameter("@id", id)))
            Assert.Equal({nombre(herramienta) & " = " & Format(120, "$ #,##0.00") & "=120", nombre(pintura) & " = " & Format(80, "$ #,##0.00") & "=80"},
                         puntos(grafica.graficaCompraAgrupadas.Series(0)))
            Assert.Equal("Total =  " & Format(200, "$ #,##0.00"), grafica.tot.Text)
            grafica.Close()
        End Using

        ' Income against expenses: the year's sales and purchases by month, and what is left.
        Using grafica As New GraficaIngresosVsEgresos
            ReportesTests.Abrir(grafica)
            grafica.dtAnio.Value = #6/1/1961#
            grafica.btnBuscar.PerformClick()
            Assert.Equal({"=0", "Marzo=520"}, puntos(grafica.IngresosEgresos.Series(0)))
            Assert.Equal({"=0", "Marzo=200", "Abril=90"}, puntos(grafica.IngresosEgresos.Series(1)))
            Assert.Equal("Ingresos - Egresos =  " & Format(230, "$ #,##0.00"), grafica.tot.Text)
            grafica.Close()
        End Using
    End Sub

    Private Function NuevaCompra(ByVal fecha As Date, ByVal total As Decimal, Optional ByVal estatus As String = "A") As Integer
        Return CInt(programa.Valor("INSERT INTO Compras (idEmpresa, Fecha, Total, Estatus) VALUES (@e, @d, @t, @s); SELECT CAST(SCOPE_IDENTITY() AS int)",
                                   New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@d", fecha), New SqlParameter("@t", total), New SqlParameter("@s", estatus)))
    End Function

    Private Sub NuevoDetalle(ByVal idCompra As Integer, ByVal idProducto As Integer, ByVal importe As Decimal)
        programa.Valor("INSERT INTO ComprasDetalle (idCompra, idProducto, Cantidad, ImporteCompra) VALUES (@c, @p, 1, @i)",
                       New SqlParameter("@c", idCompra), New SqlParameter("@p", idProducto), New SqlParameter("@i", importe))
    End Sub

End Class
