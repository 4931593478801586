Imports System.Data.SqlClient
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' The secondary jobs of the industry modules (issue 12): a works' purchases, invoices, employees and
''' documents as frmObra opens them, and the other verticals' reports and dialogs.
''' </summary>
<Collection("Programa")>
Public Class ObrasRentasTests

    Private ReadOnly programa As Programa

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
    End Sub

    ''' <summary>A works of the company with its type, responsible and client, named "Obra n".</summary>
    Private Function NuevaObra(ByVal n As String) As Integer
        Dim tipo As Integer = CInt(programa.Valor("INSERT INTO TipoObra (TipoObra) VALUES (@n); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Tipo " & n)))
        Dim empleado As Integer = CInt(programa.Valor("INSERT INTO Empleados (idEmpresa, NombreEmpleado, Estatus) VALUES (1, @n, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Residente " & n)))
        Dim cliente As Integer = CInt(programa.Valor("INSERT INTO Cliente (idEmpresa, Nombre, RFC) VALUES (1, @n, 'XAXX010101000'); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Cliente " & n)))
        Return CInt(programa.Valor("INSERT INTO Obras (idEmpresa, Descripcion, idCliente, idTipoObra, idEmpleadoResponsable, Total, Presupuesto, Estatus, Anno) " &
                                   "VALUES (1, @d, @c, @t, @r, 10000, 10000, 'A', 2026); SELECT SCOPE_IDENTITY()",
                                   New SqlParameter("@d", "Obra " & n), New SqlParameter("@c", cliente), New SqlParameter("@t", tipo), New SqlParameter("@r", empleado)))
    End Function

    ''' <summary>frmObra as the menu opens it, with the works found by its description and its row picked.</summary>
    Private Shared Function AbrirObra(ByVal n As String) As frmObra
        Dim obra As frmObra = jalviTo.My.MyProject.Forms.frmObra
        obra.Show()
        Application.DoEvents()
        obra.txtDescripcion.Text = "Obra " & n
        obra.txtAnno.Text = ""
        obra.btnBuscar.PerformClick()
        VerticalesTests.Elegir(obra.dgObra, "Descripcion", "Obra " & n)
        Return obra
    End Function

    ''' <summary>Runs as the program does after frmPrincipal's Load: dates are read as es-MX (dd/mm/yyyy).</summary>
    Private Shared Sub EnMexico(ByVal accion As Action)
        Dim cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-MX")
        Try
            accion()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    Private Shared Function Importe(ByVal texto As String) As Double
        Return Double.Parse(texto, Globalization.NumberStyles.Currency, Globalization.CultureInfo.CurrentCulture)
    End Function

    <Fact>
    Public Sub WorkPurchasesAndExpensesShowWithWhatIsPaidAndOwed()
        Dim n As String = CatalogosTests.Unico("")
        Dim idObra As Integer = NuevaObra(n)
        Dim proveedor As Integer = CInt(programa.Valor("INSERT INTO Proveedor (idEmpresa, RFC, Nombre) VALUES (1, @r, @n); SELECT SCOPE_IDENTITY()", New SqlParameter("@r", "PRO" & n), New SqlParameter("@n", "Cementera " & n)))
        Dim familia As Integer = CInt(programa.Valor("INSERT INTO TipoProducto (Descripcion, TipoProducto, idEmpresa) VALUES ('Materiales', 'Materiales', 1); SELECT SCOPE_IDENTITY()"))
        Dim producto As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, idTipoProducto, Estatus) VALUES (1, @i, 'Varilla', @f, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@i", "VAR" & n), New SqlParameter("@f", familia)))
        Dim documento As Integer = CInt(programa.Valor("INSERT INTO TipoDocumento (TipoDocumento) VALUES ('FACTURA'); SELECT SCOPE_IDENTITY()"))
        Dim compra As Integer = CInt(programa.Valor("INSERT INTO Compras (idEmpresa, idProveedor, idTipoDocumento, folio, Fecha, Total, Estatus, idObra) VALUES (1, @p, @d, 'C1', GETDATE(), 3000, 'A', @o); SELECT SCOPE_IDENTITY()",
                                                    New SqlParameter("@p", proveedor), New SqlParameter("@d", documento), New SqlParameter("@o", idObra)))
        programa.Valor("INSERT INTO ComprasDetalle (idCompra, idProducto, ImporteCompra) VALUES (@c, @p, 3000)", New SqlParameter("@c", compra), New SqlParameter("@p", producto))
        programa.Valor("INSERT INTO Pagos (idCompra, Cantidad, NumeroDocumento) VALUES (@c, 1000, 'T-1')", New SqlParameter("@c", compra))
        Dim gasto As Integer = CInt(programa.Valor("INSERT INTO ObrasGasto (idObra, Folio, Fecha, TipoDocumento, Total) VALUES (@o, 1, GETDATE(), 'NOTA', 500); SELECT SCOPE_IDENTITY()", New SqlParameter("@o", idObra)))
        programa.Valor("INSERT INTO ObrasGastoDetalle (idObraGasto, Importe, Descripcion, Familia) VALUES (@g, 500, 'Flete', 'Fletes')", New SqlParameter("@g", gasto))

        Dim obra As frmObra = AbrirObra(n)
        Dim vista As frmObraCompras = Nothing
        PuntoVentaTests.Modales(Sub() obra.btnVerCompras.PerformClick(), PuntoVentaTests.Con(Of frmObraCompras)(Sub(f) vista = f))
        Assert.Equal({"Compra", "Gasto"}, vista.dgCompras.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("TIPO").Value)).OrderBy(Function(t) t))
        Assert.Equal(3500.0, Importe(vista.txtTotal.Text))
        Assert.Equal(1500.0, Importe(vista.txtPagado.Text))
        Assert.Equal(2000.0, Importe(vista.txtSaldo.Text))
        obra.Close()
    End Sub

    <Fact>
    Public Sub WorkInvoicesShowWithWhatIsCollectedAndTheirNoteIsKept()
        Dim n As String = CatalogosTests.Unico("")
        Dim idObra As Integer = NuevaObra(n)
        Dim cliente As Integer = CInt(programa.Valor("SELECT idCliente FROM Obras WHERE idObra = @o", New SqlParameter("@o", idObra)))
        Dim factura As Integer = CInt(programa.Valor("INSERT INTO Facturas (idEmpresa, idCliente, Folio, Fecha, Total, Estatus, idObra) VALUES (1, @c, 7, GETDATE(), 4640, 'A', @o); SELECT SCOPE_IDENTITY()",
                                                     New SqlParameter("@c", cliente), New SqlParameter("@o", idObra)))
        programa.Valor("INSERT INTO Facturas (idEmpresa, idCliente, Folio, Fecha, Total, Estatus, idObra) VALUES (1, @c, 8, GETDATE(), 999, 'C', @o)", New SqlParameter("@c", cliente), New SqlParameter("@o", idObra))
        programa.Valor("INSERT INTO Cobros (idFactura, Cantidad) VALUES (@f, 1640)", New SqlParameter("@f", factura))

        Dim obra As frmObra = AbrirObra(n)
        Dim vista As frmObraFacturas = Nothing
        PuntoVentaTests.Modales(Sub() obra.btnVerFacturas.PerformClick(), PuntoVentaTests.Con(Of frmObraFacturas)(Sub(f) vista = f))
        Assert.Equal({factura}, vista.dgFacturas.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells("idFactura").Value)))
        Assert.Equal(4640.0, Importe(vista.txtTotal.Text))
        Assert.Equal(1640.0, Importe(vista.txtCobrado.Text))
        Assert.Equal(3000.0, Importe(vista.txtSaldo.Text))
        vista.Show()
        FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(vista, "dgFacturas_CellContentClick", New DataGridViewCellEventArgs(vista.dgFacturas.Columns("clObserv").Index, 0), vista.dgFacturas),
                                  respuesta:="Entregar en obra")
        Assert.Equal("Entregar en obra", programa.Valor("SELECT DatosEnvio FROM Facturas WHERE idFactura = @f", New SqlParameter("@f", factura)))
        vista.Close()
        obra.Close()
    End Sub

    <Fact>
    Public Sub WorkEmployeesAreAddedOnceAndRemoved()
        Dim n As String = CatalogosTests.Unico("")
        Dim idObra As Integer = NuevaObra(n)
        Dim albanil As Integer = CInt(programa.Valor("INSERT INTO Empleados (idEmpresa, NombreEmpleado, NumeroEmpleado, Estatus) VALUES (1, @n, @n, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Albañil " & n)))
        Dim obra As frmObra = AbrirObra(n)
        Dim celda As New DataGridViewCellEventArgs(obra.dgObra.Columns("clEmpleados").Index, obra.dgObra.CurrentCell.RowIndex)
        PuntoVentaTests.Modales(Sub() FacturacionTests.Manejador(obra, "dgObra_CellContentClick", celda, obra.dgObra),
            PuntoVentaTests.Con(Of frmObraEmpleados)(Sub(f)
                                                         f.txtNombreEmpleado.Text = "Albañil " & n
                                                         VerticalesTests.Elegir(f.grdDisponibles, "idEmpleado", albanil)
                                                         f.btnAgregarEmpleado.PerformClick()
                                                         Assert.Empty(f.grdDisponibles.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CInt(r.Cells("idEmpleado").Value) = albanil))
                                                     End Sub))
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM ObraEmpleado WHERE idObra = @o AND idEmpleado = @e", New SqlParameter("@o", idObra), New SqlParameter("@e", albanil))))
        Assert.True(obra.Enabled)
        PuntoVentaTests.Modales(Sub() FacturacionTests.Manejador(obra, "dgObra_CellContentClick", celda, obra.dgObra),
            PuntoVentaTests.Con(Of frmObraEmpleados)(Sub(f)
                                                         VerticalesTests.Elegir(f.grdAgregados, "idEmpleado", albanil)
                                                         f.btnQuitarEmpleado.PerformClick()
                                                     End Sub))
        Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM ObraEmpleado WHERE idObra = @o", New SqlParameter("@o", idObra))))
        obra.Close()
    End Sub

    <Fact>
    Public Sub WorkDocumentNeedsItsTypeAndIsSavedAndFoundByIt()
        Dim n As String = CatalogosTests.Unico("")
        Dim idObra As Integer = NuevaObra(n)
        Dim tipo As Integer = CInt(programa.Valor("INSERT INTO ObraTipoDocumento (ObraTipoDocumento) VALUES (@t); SELECT SCOPE_IDENTITY()", New SqlParameter("@t", "Licencia " & n)))
        Dim otro As Integer = CInt(programa.Valor("INSERT INTO ObraTipoOtroDocumento (ObraTipoOtroDocumento) VALUES (@t); SELECT SCOPE_IDENTITY()", New SqlParameter("@t", "Plano " & n)))
        Dim obra As frmObra = AbrirObra(n)
        Dim celda As New DataGridViewCellEventArgs(obra.dgObra.Columns("clDocumentos").Index, obra.dgObra.CurrentCell.RowIndex)
        Dim avisos As New List(Of String)
        Dim cuenta = Function() CInt(programa.Valor("SELECT COUNT(*) FROM ObraDocumentos WHERE idObra = @o", New SqlParameter("@o", idObra)))
        Dim vistos = PuntoVentaTests.Modales(Sub() FacturacionTests.Manejador(obra, "dgObra_CellContentClick", celda, obra.dgObra),
            PuntoVentaTests.Con(Of frmObraDocumentos)(Sub(f)
                                                          f.txtDescripcion.Text = "Licencia municipal"
                                                          avisos.AddRange(Mensajes.Atendiendo(Sub() f.btnGuardar.PerformClick()))
                                                          avisos.Add("antes " & cuenta())
                                                          f.cbObraTipoDocumento.SelectedValue = tipo
                                                          f.cbObraTipoOtroDocumento.SelectedValue = otro
                                                          f.cbRevisado.SelectedIndex = f.cbRevisado.Items.Count - 1
                                                          f.txtRutaDocumento.Text = "/tmp/licencia.pdf"
                                                          f.txtRuta.Text = "/tmp"
                                                          avisos.AddRange(Mensajes.Atendiendo(Sub() f.btnGuardar.PerformClick()))
                                                          f.cbObraTipoDocumento.SelectedValue = tipo
                                                          f.btnBuscar.PerformClick()
                                                          avisos.Add("filas " & f.dgObraDocumento.Rows.Count)
                                                      End Sub))
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM ObraDocumentos WHERE idObra = @o", New SqlParameter("@o", idObra))))
        Assert.Equal({"antes 0", "filas 1"}, avisos)
        Assert.Contains(vistos, Function(t) t.StartsWith("Por favor, revise la siguiente información"))
        obra.Close()
    End Sub

    <Fact>
    Public Sub WorksBudgetReportListsThePeriodsSoldLinesWithTheirStock()
        Dim n As String = CatalogosTests.Unico("")
        Dim producto As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Existencia, Estatus) VALUES (1, @i, @i, 12, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@i", "PRE" & n)))
        Dim factura As Integer = CInt(programa.Valor("INSERT INTO Facturas (idEmpresa, Folio, Fecha, Total, Estatus) VALUES (1, 9, GETDATE(), 580, 'A'); SELECT SCOPE_IDENTITY()"))
        programa.Valor("INSERT INTO FacturasDetalle (idFactura, idProducto, Cantidad, TotalDetalle) VALUES (@f, @p, 2, 580)", New SqlParameter("@f", factura), New SqlParameter("@p", producto))
        Dim reporte As frmReporteObrasPresupuestos = jalviTo.My.MyProject.Forms.frmReporteObrasPresupuestos
        reporte.Show()
        Application.DoEvents()
        EnMexico(Sub() Assert.Empty(PuntoVentaTests.Modales(Sub() reporte.btnBuscar.PerformClick(), PuntoVentaTests.Todos())))
        Dim fila As DataGridViewRow = reporte.dgPresupuestos.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("identificador").Value) = "PRE" & n)
        Assert.Equal(580.0, CDbl(fila.Cells("Total").Value))
        Assert.Equal(12.0, CDbl(fila.Cells("Existencia").Value))
        reporte.Close()
    End Sub

    <Fact>
    Public Sub DentalOrderIsPrintedOnlyOnceChosen()
        Dim orden As String = CatalogosTests.Unico("DO")
        Dim cliente As Integer = CInt(programa.Valor("INSERT INTO Cliente (idEmpresa, Nombre) VALUES (1, @n); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Dentista " & orden)))
        programa.Valor("INSERT INTO DentalOrdenTrabajo (idEmpresa, idCliente, NumeroOrdenTrabajo, NombrePaciente, TipoTrabajo, NumeroUnidades, FechaInicio) VALUES (1, @c, @o, 'Paciente', 'Puente', 3, GETDATE())",
                       New SqlParameter("@c", cliente), New SqlParameter("@o", orden))
        Using ordenes As New frmDentalOrdenesTrabajo
            ordenes.Show()
            Application.DoEvents()
            Assert.Equal({"Debe seleccionar la orden de trabajo."}, PuntoVentaTests.Modales(Sub() ordenes.btnImprimir.PerformClick(), PuntoVentaTests.Todos()))
            ordenes.btnBuscar.PerformClick()
            VerticalesTests.Elegir(ordenes.dgOrdenes, "NumeroOrdenTrabajo", orden)
            Dim impreso As New List(Of String)
            PuntoVentaTests.Modales(Sub() ordenes.btnImprimir.PerformClick(), Function(f)
                                                                                  For Each v As CrystalDecisions.Windows.Forms.CrystalReportViewer In f.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)()
                                                                                      impreso.AddRange(v.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("NumeroOrdenTrabajo").Value & " " & r.Cells("ClienteNombre").Value))
                                                                                  Next
                                                                                  Return False
                                                                              End Function)
            Assert.Equal({orden & " Dentista " & orden}, impreso)
            ordenes.Close()
        End Using
    End Sub

End Class
