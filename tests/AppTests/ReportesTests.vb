Imports System.Data.SqlClient
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports jalviTo
Imports Xunit

''' <summary>
''' The sales reports and charts (issue 19): a filter form with its frmImprimir* print form and PDF,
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

    ''' <summary>Writes the report shown in a print form's viewer to a PDF file, as its Export_Click does.</summary>
    Private Shared Sub Exportar(ByVal fuente As Object, ByVal archivo As String)
        Dim documento As ReportDocument = CType(fuente, ReportDocument)
        Dim opciones As ExportOptions = documento.ExportOptions
        opciones.ExportDestinationOptions = New DiskFileDestinationOptions With {.DiskFileName = archivo}
        opciones.ExportDestinationType = ExportDestinationType.DiskFile
        opciones.ExportFormatType = ExportFormatType.PortableDocFormat
        documento.Export(opciones)
    End Sub

    Private Function NuevoCliente(ByVal nombre As String, Optional ByVal registro As Date = #1/1/2000#) As Integer
        Dim rfc As String = CatalogosTests.Unico("R").PadRight(12, "X"c).Substring(0, 12)
        programa.Valor("INSERT INTO Cliente (idEmpresa, Nombre, RFC, Estatus, FechaRegistro) VALUES (@e, @n, @r, 'A', @f)",
                       New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@n", nombre & " " & rfc), New SqlParameter("@r", rfc), New SqlParameter("@f", registro))
        Return CInt(programa.Valor("SELECT idCliente FROM Cliente WHERE RFC = @r", New SqlParameter("@r", rfc)))
    End Function

    Private Sub NuevaVenta(ByVal idCliente As Integer, ByVal fecha As Date, ByVal total As Decimal, Optional ByVal estatus As String = "A")
        programa.Valor("INSERT INTO Facturas (idEmpresa, idCliente, Fecha, Total, Estatus) VALUES (@e, @c, @f, @t, @s)",
                       New SqlParameter("@e", DatosEmpresa.idEmpresa), New SqlParameter("@c", idCliente), New SqlParameter("@f", fecha),
                       New SqlParameter("@t", total), New SqlParameter("@s", estatus))
    End Sub

End Class
