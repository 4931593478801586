Imports System.Data.SqlClient
Imports Xunit

''' <summary>
''' One stored procedure of each area (sales, purchases, inventory, payroll, withholdings, point of sale),
''' called on the real schema as its report form calls it, over rows the test inserts: the figures, and the
''' rows kept in or out by the dates, the status and the filters.
''' </summary>
<Collection("Programa")>
Public Class ProcedimientosTests

    Private ReadOnly programa As Programa
    Private ReadOnly n As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
    End Sub

    Private Function Id(ByVal sql As String, ParamArray valores As Object()) As Integer
        Return CInt(programa.Valor(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", Parametros(valores)))
    End Function

    Private Shared Function Parametros(ByVal valores As Object()) As SqlParameter()
        Return valores.Select(Function(v, i) New SqlParameter("@p" & i, v)).ToArray()
    End Function

    ''' <summary>Runs a procedure as the program's report forms do (CommandType.StoredProcedure, typed parameters).</summary>
    Private Shared Function Ejecutar(ByVal procedimiento As String, ParamArray parametros As SqlParameter()) As DataTable
        Using cn As New SqlConnection(jalviTo.StringConection)
            Using cmd As New SqlCommand(procedimiento, cn) With {.CommandType = CommandType.StoredProcedure}
                cmd.Parameters.AddRange(parametros)
                Dim tabla As New DataTable
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(tabla)
                End Using
                Return tabla
            End Using
        End Using
    End Function

    Private Shared Function Texto(ByVal nombre As String, ByVal valor As String) As SqlParameter
        Return New SqlParameter(nombre, SqlDbType.VarChar, 20) With {.Value = valor}
    End Function

    Private Shared Function Entero(ByVal nombre As String, ByVal valor As Integer) As SqlParameter
        Return New SqlParameter(nombre, SqlDbType.Int) With {.Value = valor}
    End Function

    Private Shared Function Suma(ByVal filas As IEnumerable(Of DataRow), ByVal columna As String) As Double
        Return filas.Sum(Function(r) CDbl(r(columna)))
    End Function

    <Fact>
    Public Sub VentasYComprasPorFechaDanLasDelPeriodoActivasConSusFiltros()
        Dim idCliente As Integer = Id("INSERT INTO Cliente (idEmpresa, Nombre, RFC) VALUES (1, @p0, @p1)", "Cliente " & n, "C" & n)
        Dim idTipo As Integer = Id("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0, 'ingreso', 1)", "Factura " & n)
        Const venta As String = "INSERT INTO Facturas (idEmpresa, idCliente, idTipoDocumento, Serie, Folio, Fecha, SubTotalConDescuento, Total, Estatus, idUsuario) VALUES (1, @p0, @p1, 'V', @p2, @p3, @p4, @p4 * 1.16, @p5, 1)"
        Id(venta, idCliente, idTipo, 1, New Date(2021, 3, 1, 9, 0, 0), 100, "A")
        Id(venta, idCliente, idTipo, 2, New Date(2021, 3, 31, 18, 30, 0), 50, "A")
        Id(venta, idCliente, idTipo, 3, New Date(2021, 3, 15), 70, "C")
        Id(venta, idCliente, idTipo, 4, New Date(2021, 4, 1), 80, "A")
        Dim ventas = Function(folioInicial As Integer, folioFinal As Integer) Ejecutar("SPVentasPorFecha",
            Texto("@FechaInicial", "20210301"), Texto("@FechaFinal", "20210331"), Entero("@idEmpresa", 1),
            New SqlParameter("@idTipoDocumento", SqlDbType.VarChar, 10) With {.Value = CStr(idTipo)}, New SqlParameter("@idComisionista", SqlDbType.VarChar, 10) With {.Value = "0"},
            Entero("@FolioInicial", folioInicial), Entero("@FolioFinal", folioFinal), Entero("@idCondicionesPago", 0), Entero("@idUsuario", 0),
            New SqlParameter("@idFacturasListar", SqlDbType.VarChar) With {.Value = ""}).Rows.Cast(Of DataRow)()
        Dim todas = ventas(0, 99999999)
        Assert.Equal({1, 2}, todas.Select(Function(r) CInt(r("Folio"))))
        Assert.Equal(150.0, Suma(todas, "SubTotal"), 2)
        Assert.Equal(174.0, Suma(todas, "Total"), 2)
        Assert.All(todas, Sub(r) Assert.Equal("Cliente " & n, r("ClienteNombre")))
        Assert.Equal({2}, ventas(2, 3).Select(Function(r) CInt(r("Folio"))))

        Dim idProveedor As Integer = Id("INSERT INTO Proveedor (idEmpresa, Nombre, RFC) VALUES (1, @p0, @p1)", "Proveedor " & n, "P" & n)
        Dim otro As Integer = Id("INSERT INTO Proveedor (idEmpresa, Nombre, RFC) VALUES (1, @p0, @p1)", "Otro " & n, "O" & n)
        Const compra As String = "INSERT INTO Compras (idEmpresa, idProveedor, idTipoDocumento, folio, FolioCompra, Fecha, SubTotal, IVA, Total, Estatus) VALUES (1, @p0, @p1, @p2, @p3, @p4, @p5, @p5 * 0.16, @p5 * 1.16, @p6)"
        Id(compra, idProveedor, idTipo, "A" & n, 1, New Date(2021, 3, 2), 200, "A")
        Id(compra, idProveedor, idTipo, "B" & n, 2, New Date(2021, 3, 3), 300, "C")
        Id(compra, idProveedor, idTipo, "C" & n, 3, New Date(2021, 2, 28), 400, "A")
        Id(compra, otro, idTipo, "D" & n, 4, New Date(2021, 3, 4), 500, "A")
        ' frmReporteComprasPeriodo passes the day after the chosen last day; the form lists every status.
        Dim compras = Function(idProv As Integer) Ejecutar("SPComprasPorFecha", New SqlParameter("@FechaInicial", SqlDbType.VarChar) With {.Value = "20210301"},
            New SqlParameter("@FechaFinal", SqlDbType.VarChar) With {.Value = "20210401"}, Entero("@idProv", idProv), Entero("@idEmpresa", 1),
            New SqlParameter("@idTipoDocumento", SqlDbType.VarChar) With {.Value = CStr(idTipo)}).Rows.Cast(Of DataRow)()
        Assert.Equal({"A" & n, "B" & n, "D" & n}, compras(0).Select(Function(r) CStr(r("Folio"))))
        Dim delProveedor = compras(idProveedor)
        Assert.Equal({"A", "C"}, delProveedor.Select(Function(r) CStr(r("Estatus"))))
        Assert.Equal(580.0, Suma(delProveedor, "Total"), 2)
        Assert.Equal(80.0, Suma(delProveedor, "IVA"), 2)
    End Sub

    <Fact>
    Public Sub ElInventarioValuaLaExistenciaAlCostoPorFamiliaYAlmacen()
        Dim idFamilia As Integer = Id("INSERT INTO TipoProducto (TipoProducto, Descripcion, idEmpresa) VALUES (@p0, @p0, 1)", "Familia " & n)
        Dim idAlmacen As Integer = Id("INSERT INTO Almacenes (Almacen, idEmpresa) VALUES (@p0, 1)", "Almacen " & n)
        Dim otroAlmacen As Integer = Id("INSERT INTO Almacenes (Almacen, idEmpresa) VALUES (@p0, 1)", "Otro " & n)
        Const producto As String = "INSERT INTO Productos (idEmpresa, Producto, Identificador, PrecioCompra, Precio, Existencia, AplicaIVA, idAlmacen, Estatus, idTipoProducto) VALUES (1, @p0, @p0, @p1, 20, @p2, 1, @p3, @p4, @p5)"
        Id(producto, "Clavo " & n, 4, 10, idAlmacen, "A", idFamilia)
        Id(producto, "Taquete " & n, 2.5, 4, idAlmacen, "A", idFamilia)
        Id(producto, "Baja " & n, 3, 7, idAlmacen, "B", idFamilia)
        Id(producto, "Lejos " & n, 3, 9, otroAlmacen, "A", idFamilia)
        Dim iva As Double = CDbl(programa.Valor("SELECT dbo.fnIvaVigente(1)"))
        Dim filas = Ejecutar("SPInventarios", New SqlParameter("@idEmpresa", 1), New SqlParameter("@idTipoProducto", idFamilia),
                             New SqlParameter("@idAlmacen", idAlmacen)).Rows.Cast(Of DataRow)().ToList()
        Assert.Equal({"Clavo " & n, "Taquete " & n}, filas.Select(Function(r) CStr(r("Producto"))))
        Assert.Equal(50.0, Suma(filas, "Importe"), 2)
        Assert.Equal(14.0, Suma(filas, "Existencia"), 2)
        Assert.Equal(4 * (1 + iva / 100), CDbl(filas(0)("Costo")), 2)
        Assert.Equal(3, Ejecutar("SPInventarios", New SqlParameter("@idEmpresa", 1), New SqlParameter("@idTipoProducto", idFamilia),
                                 New SqlParameter("@idAlmacen", 0)).Rows.Count)
    End Sub

    <Fact>
    Public Sub NominaYRetencionesDelPeriodoSeparanCanceladasDeVigentes()
        Dim idEmpleado As Integer = Id("INSERT INTO Empleados (idEmpresa, NumeroEmpleado, NombreEmpleado, RFC) VALUES (1, @p0, @p1, 'XAXX010101000')", n, "Empleado " & n)
        Dim nomina = Function(pago As Date) Id("INSERT INTO NOMINA (idEmpresa, FechaPago, FechaInicialPago, FechaFinalPago, NumDiasPagados) VALUES (1, @p0, @p1, @p0, 15)", pago, pago.AddDays(-14))
        Dim quincena As Integer = nomina(New Date(2019, 5, 15)), siguiente As Integer = nomina(New Date(2019, 5, 31))
        Const recibo As String = "INSERT INTO NOMINA_Movimientos (idEmpresa, idNomina, idEmpleado, Serie, Folio, NETO, TotalPercepciones, TotalDeducciones, Estatus) VALUES (1, @p0, @p1, 'N', @p2, @p3, @p3 + 100, 100, @p4)"
        Id(recibo, quincena, idEmpleado, 1, 900, "C")
        Id(recibo, quincena, idEmpleado, 2, 950, "A")
        Id(recibo, siguiente, idEmpleado, 3, 990, "C")
        Dim canceladas = Ejecutar("SPNominaRecibosCanceladosxFechaPago", Texto("@FechaInicial", "20190501"), Texto("@FechaFinal", "20190520"),
                                  Entero("@idEmpresa", 1)).Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("NumeroEmpleado")) = n).ToList()
        Assert.Equal({1}, canceladas.Select(Function(r) CInt(r("Folio"))))
        Assert.Equal(900.0, Suma(canceladas, "Neto"), 2)
        Assert.Equal(1000.0, Suma(canceladas, "TotalPercepciones"), 2)

        Dim rfc As String = "R" & n.Substring(0, 3) & "010101AAA"
        Const retencion As String = "INSERT INTO RET_CFDIRetencion (idEmpresa, FolioInterno, RFCReceptor, FechaExpedicion, MontoTotalOperacion, MontoTotalRetenido, Estatus) VALUES (1, @p0, @p1, @p2, @p3, @p3 * 0.1, @p4)"
        Id(retencion, 1, rfc, New Date(2019, 6, 1), 1000, "A")
        Id(retencion, 2, rfc, New Date(2019, 6, 30, 20, 0, 0), 500, "A")
        Id(retencion, 3, rfc, New Date(2019, 6, 10), 700, "C")
        Id(retencion, 4, rfc, New Date(2019, 7, 1), 300, "A")
        Dim vigentes = Ejecutar("SPRetencionesPorFecha", Texto("@FechaInicial", "20190601"), Texto("@FechaFinal", "20190630"),
                                Entero("@idEmpresa", 1)).Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("RFCReceptor")) = rfc).ToList()
        Assert.Equal({1, 2}, vigentes.Select(Function(r) CInt(r("FolioInterno"))))
        Assert.Equal(150.0, Suma(vigentes, "MontoTotalRetenido"), 2)
    End Sub

    <Fact>
    Public Sub LasOperacionesDeCajaSumanLoCobradoPorFormaDePagoMenosElCambio()
        Dim idCajero As Integer = Id("INSERT INTO Usuarios (Usuario, Nombre, idEmpresa) VALUES (@p0, @p1, 1)", "caja" & n, "Cajero " & n)
        Const operacion As String = "INSERT INTO OperacionCaja (idEmpresa, idUsuario, Fecha, Operacion, idFormaPago, Importe, Recibido, Cambio, Multiplicador) VALUES (1, @p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)"
        Dim hoy As New Date(2022, 8, 10, 12, 0, 0)
        Id(operacion, idCajero, hoy, "Cobro en caja", "01", 80, 100, 20, 1)
        Id(operacion, idCajero, hoy, "Cobro en caja", "04", 45, 45, 0, 1)
        Id(operacion, idCajero, hoy, "Cobro en caja", "01", 10, 10, 0, 1)
        Id(operacion, idCajero, hoy, "Abono a crédito", "01", 30, 30, 0, 1)
        Id(operacion, idCajero, hoy.AddDays(1), "Cobro en caja", "01", 999, 999, 0, 1)
        Dim corte As DataRow = Ejecutar("SPOperacionesCaja", Texto("@FechaInicial", "20220810"), Texto("@FechaFinal", "20220810"),
                                        Entero("@idUsuario", idCajero), Entero("@idEmpresa", 1)).Rows(0)
        Assert.Equal(90.0, CDbl(corte("Efectivo")), 2)
        Assert.Equal(45.0, CDbl(corte("Tarjetas")), 2)
        Assert.Equal(30.0, CDbl(corte("PagoCreditosEfectivo")), 2)
        Assert.Equal("Cajero " & n, CStr(corte("Usuario")).Trim())
    End Sub

End Class
