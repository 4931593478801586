Imports System.Data.SqlClient
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' The secondary jobs of the industry modules: a works' purchases, invoices, employees and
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
    Public Sub NewWorkIsSavedWithItsClientManagerDatesAndBudget()
        Dim n As String = CatalogosTests.Unico("")
        Dim tipo As Integer = CInt(programa.Valor("INSERT INTO TipoObra (TipoObra) VALUES (@n); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Tipo " & n)))
        Dim empleado As Integer = CInt(programa.Valor("INSERT INTO Empleados (idEmpresa, NombreEmpleado, Estatus) VALUES (1, @n, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Residente " & n)))
        Dim cliente As Integer = CInt(programa.Valor("INSERT INTO Cliente (idEmpresa, Nombre, RFC) VALUES (1, @n, 'XAXX010101000'); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Cliente " & n)))
        EnMexico(Sub()
                     Dim obra As frmObra = jalviTo.My.MyProject.Forms.frmObra
                     obra.Show()
                     Application.DoEvents()
                     obra.txtDescripcion.Text = "Nueva " & n
                     ' The client is typed by name and picked in the list that opens under it.
                     obra.txtRFCCliente.Text = "Cliente " & n
                     GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(obra.dgClientes, {New DataGridViewCellEventArgs(1, 0)})
                     obra.cbTipoObra.SelectedValue = tipo
                     obra.cbEmpleadoResponsable.SelectedValue = empleado
                     obra.txtFechaInicioContrato.Text = "01/03/2026"
                     obra.txtFechaFinContrato.Text = "31/07/2026"
                     obra.txtPrecioPresupuesto.Text = "90000"
                     obra.cbEstatus.SelectedValue = "A"
                     obra.txtAnno.Text = "2026"
                     Assert.Contains("Obra guardada correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() obra.btnGuardar.PerformClick())))
                     obra.Close()
                 End Sub)
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM Obras WHERE Descripcion = @d AND idCliente = @c AND idEmpleadoResponsable = @r AND Presupuesto = 90000",
                                            New SqlParameter("@d", "Nueva " & n), New SqlParameter("@c", cliente), New SqlParameter("@r", empleado))))
    End Sub

    <Fact>
    Public Sub NewWorkBudgetStaysWithItWhenAnOlderWorkMatchesItsName()
        Dim n As String = CatalogosTests.Unico("")
        Dim vieja As Integer = NuevaObra(n & " bis")
        Dim tipo As Integer = CInt(programa.Valor("SELECT idTipoObra FROM Obras WHERE idObra = @o", New SqlParameter("@o", vieja)))
        Dim empleado As Integer = CInt(programa.Valor("SELECT idEmpleadoResponsable FROM Obras WHERE idObra = @o", New SqlParameter("@o", vieja)))
        EnMexico(Sub()
                     Dim obra As frmObra = jalviTo.My.MyProject.Forms.frmObra
                     obra.Show()
                     Application.DoEvents()
                     obra.txtDescripcion.Text = "Obra " & n
                     obra.txtRFCCliente.Text = "Cliente " & n & " bis"
                     GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(obra.dgClientes, {New DataGridViewCellEventArgs(1, 0)})
                     obra.cbTipoObra.SelectedValue = tipo
                     obra.cbEmpleadoResponsable.SelectedValue = empleado
                     obra.txtFechaInicioContrato.Text = "01/03/2026"
                     obra.txtFechaFinContrato.Text = "31/07/2026"
                     obra.cbEstatus.SelectedValue = "A"
                     obra.txtAnno.Text = "2026"
                     obra.txtPrecioPresupuesto.Text = "5000"
                     obra.btnAgregarPresupuesto.PerformClick()
                     Mensajes.Atendiendo(Sub() obra.btnGuardar.PerformClick())
                     Dim nueva As Integer = CInt(programa.Valor("SELECT idObra FROM Obras WHERE Descripcion = @d", New SqlParameter("@d", "Obra " & n)))
                     Assert.Equal(CStr(nueva), obra.txtidObra.Text)
                     Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM ObraPresupuesto WHERE idObra = @o AND Presupuesto = 5000", New SqlParameter("@o", nueva))))
                     Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM ObraPresupuesto WHERE idObra = @o", New SqlParameter("@o", vieja))))
                     ' Saved again, it is updated and stays on the form.
                     Mensajes.Atendiendo(Sub() obra.btnGuardar.PerformClick())
                     Assert.Equal(CStr(nueva), obra.txtidObra.Text)
                     obra.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub AsignarObraMueveElDocumentoElegidoAOtraObra()
        Dim n As String = CatalogosTests.Unico("")
        Dim origen As Integer = NuevaObra(n & "a")
        Dim destino As Integer = NuevaObra(n & "b")
        Dim factura As Integer = CInt(programa.Valor("INSERT INTO Facturas (idEmpresa, Serie, Folio, Fecha, Total, Estatus, idObra) VALUES (1, @s, 1, GETDATE(), 100, 'A', @o); SELECT SCOPE_IDENTITY()", New SqlParameter("@s", n), New SqlParameter("@o", origen)))
        Dim usuario As String = InicioTests.NuevoUsuario(programa, 6, 6145)
        Dim antes As Object = programa.Valor("SELECT ControlObras FROM CONTA_Configuracion WHERE idEmpresa = 1")
        programa.Valor("UPDATE CONTA_Configuracion SET ControlObras = '1' WHERE idEmpresa = 1")
        Try
            Using principal As frmPrincipal = InicioTests.AbrirPrincipal(usuario, "p")
                ' Works > Reports > Asignar obra: the document search, the document found by its series, Obra, the other works, Guardar.
                Dim obraMostrada As Object = Nothing
                Dim buscar = PuntoVentaTests.Con(Of frmBuscarFactura33)(Sub(b)
                                                                            b.txtSerie.Text = n
                                                                            b.btnBuscar.PerformClick()
                                                                            VerticalesTests.Elegir(b.dgFacturas, "Serie", n)
                                                                            b.btnObra.PerformClick()
                                                                        End Sub)
                Dim cambiar = PuntoVentaTests.Con(Of frmCambiarObra)(Sub(c)
                                                                         obraMostrada = c.cbObra.SelectedValue
                                                                         c.cbObra.SelectedValue = destino
                                                                         c.btnGuardar.PerformClick()
                                                                     End Sub)
                Dim vistos As List(Of String) = PuntoVentaTests.Modales(Sub() InicioTests.Anfitrion(CType(principal.rmenuPrincipal, MenuStrip).Items, "rmenuObraAsignarObra").PerformClick(),
                                                                        Function(f) buscar(f) OrElse cambiar(f))
                Assert.Equal(2, vistos.Count)
                Assert.Equal(origen, CInt(obraMostrada))
                Assert.Equal(destino, CInt(programa.Valor("SELECT idObra FROM Facturas WHERE idFactura = @f", New SqlParameter("@f", factura))))
                principal.Close()
            End Using
        Finally
            programa.Valor("UPDATE CONTA_Configuracion SET ControlObras = @c WHERE idEmpresa = 1", New SqlParameter("@c", If(antes, DBNull.Value)))
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

    <Fact>
    Public Sub WorkPurchasesAndExpensesShowWithWhatIsPaidAndOwed()
        Dim n As String = CatalogosTests.Unico("")
        Dim idObra As Integer = NuevaObra(n)
        Dim proveedor As Integer = CInt(programa.Valor("INSERT INTO Proveedor (idEmpresa, RFC, Nombre) VALUES (1, @r, @n); SELECT SCOPE_IDENTITY()", New SqlParameter("@r", "PRO" & n), New SqlParameter("@n", "Cementera " & n)))
        Dim familia As Integer = CInt(programa.Valor("INSERT INTO TipoProducto (Descripcion, TipoProducto, idEmpresa) VALUES ('Materiales', 'Materiales', 1); SELECT SCOPE_IDENTITY()"))
        Dim producto As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, idTipoProducto, Estatus) VALUES (1, @i, 'Varilla', @f, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@i", "VAR" & n), New SqlParameter("@f", familia)))
        Dim documento As Integer = CInt(programa.Valor("INSERT INTO TipoDocumento (TipoDocumento) VALUES (@t); SELECT SCOPE_IDENTITY()", New SqlParameter("@t", "FACTURA " & n)))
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
        Dim fila As DataGridViewRow = reporte.dgPresupuestos.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Convert.ToString(r.Cells("identificador").Value) = "PRE" & n)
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
                                                                                      impreso.AddRange(v.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("NumeroOrdenTrabajo").Value) & " " & CStr(r.Cells("ClienteNombre").Value)))
                                                                                  Next
                                                                                  Return False
                                                                              End Function)
            Assert.Equal({orden & " Dentista " & orden}, impreso)
            ordenes.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ContractsDueReportListsOnlyTheLinesEndingInThePeriodAndPrintsThem()
        EnMexico(AddressOf ContractsDueReportListsOnlyTheLinesEndingInThePeriodAndPrintsThemCuerpo)
    End Sub

    Private Sub ContractsDueReportListsOnlyTheLinesEndingInThePeriodAndPrintsThemCuerpo()
        Dim n As String = CatalogosTests.Unico("")
        Dim cliente As Integer = CInt(programa.Valor("INSERT INTO Cliente (idEmpresa, Nombre, RFC) VALUES (1, @n, 'XAXX010101000'); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Arrendatario " & n)))
        Dim factura As Integer = CInt(programa.Valor("INSERT INTO Facturas (idEmpresa, idCliente, Folio, Fecha, Total, Estatus) VALUES (1, @c, 3, GETDATE(), 2000, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@c", cliente)))
        For Each fin As String In {"20310315", "20310415"}
            Dim producto As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Estatus) VALUES (1, @i, 'Renta', 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@i", fin & n)))
            programa.Valor("INSERT INTO FacturasDetalle (idFactura, idProducto, Cantidad, TotalDetalle, FechaInicialContrato, FechaFinalContrato) VALUES (@f, @p, 1, 1000, '20300101', @fin)",
                           New SqlParameter("@f", factura), New SqlParameter("@p", producto), New SqlParameter("@fin", fin))
        Next
        Dim reporte As frmReporteContratosProximosVencer = jalviTo.My.MyProject.Forms.frmReporteContratosProximosVencer
        reporte.Show()
        Application.DoEvents()
        reporte.dtpFechaInicial.Value = New Date(2031, 3, 1)
        reporte.dtpFechaFinal.Value = New Date(2031, 3, 31)
        reporte.btnBuscar.PerformClick()
        Dim listados = Function(g As DataGridView) g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells("Identificador").Value)).Where(Function(i) i.EndsWith(n)).ToList()
        Assert.Equal({"20310315" & n}, listados(reporte.dgCotizaciones))
        Dim impreso As New List(Of String)
        PuntoVentaTests.Modales(Sub() reporte.btnImprimir.PerformClick(), Function(f)
                                                                             For Each v As CrystalDecisions.Windows.Forms.CrystalReportViewer In f.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)()
                                                                                 impreso.AddRange(listados(v.Controls.OfType(Of DataGridView)().Single()))
                                                                             Next
                                                                             Return False
                                                                         End Function)
        Assert.Equal({"20310315" & n}, impreso)
        reporte.Close()
    End Sub

    <Fact>
    Public Sub PolicyIsMailedWithItsPdfOnlyOnceItIsPrinted()
        Dim n As String = CatalogosTests.Unico("")
        Dim cliente As Integer = CInt(programa.Valor("INSERT INTO Cliente (idEmpresa, Nombre) VALUES (1, @n); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Asegurado " & n)))
        Dim factura As Integer = CInt(programa.Valor("INSERT INTO Facturas (idEmpresa, idCliente, Serie, Folio, Estatus) VALUES (1, @c, 'P', 5, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@c", cliente)))
        Dim pdf As String = IO.Path.Combine(IO.Path.GetTempPath(), "jalvito-polizas-" & n, "Poliza_" & n & ".pdf")
        Dim numero As Integer = New Random().Next(100000, 999999)
        programa.Valor("INSERT INTO Polizas (idFactura, Numero, FechaInicio, FechaFin, RutaPDF, Estatus) VALUES (@f, @n, '20260101', '20261231', @r, 'A')",
                       New SqlParameter("@f", factura), New SqlParameter("@n", numero), New SqlParameter("@r", pdf))
        Dim carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "jalvito-correo-" & n)
        Dim puerto As Integer = Programa.PuertoLibre()
        Dim dll As String = GetType(Programa).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().First(Function(a) a.Key = "SmtpStandIn").Value
        Using servidor As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {puerto} ""{carpeta}""") With {.UseShellExecute = False}),
              renta As New frmRentaAnual
            Try
                Programa.EsperarPuerto(puerto, servidor)
                programa.Valor("DELETE FROM EmpresaMail WHERE idEmpresa = 1; INSERT INTO EmpresaMail (idEmpresa, DireccionCorreo, SMTPHost, SMTPPort, Usuario, Contrasena, HabilitarSSL) VALUES (1, 'polizas@empresa.example', '127.0.0.1', @p, 'u', 'c', 0)",
                               New SqlParameter("@p", CStr(puerto)))
                fnDatosEmpresaMail(1)
                renta.Show()
                Application.DoEvents()
                VerticalesTests.Elegir(renta.dgPolizas, "Numero", CStr(numero))
                Dim mensaje As String = Nothing
                Dim enviar = Function() PuntoVentaTests.Modales(Sub() renta.btnMail.PerformClick(),
                    PuntoVentaTests.Con(Of frmMailRentaAnual)(Sub(m)
                                                                  mensaje = m.txtMensaje.Text
                                                                  m.txtEmail.Text = "asegurado@cliente.example"
                                                                  m.btnEnviar.PerformClick()
                                                              End Sub))
                Assert.Contains("No se encuentra el archivo .pdf asociado a esta póliza. Mensaje no enviado", enviar())
                ' A lone CR in a TextBox overruns a buffer in Mono's libgdiplus, which later crashes the process.
                Assert.DoesNotMatch("\r(?!\n)", mensaje)
                Assert.False(IO.Directory.Exists(carpeta) AndAlso IO.Directory.GetFiles(carpeta, "*.eml").Any())
                PuntoVentaTests.Modales(Sub() renta.btnImprimir.PerformClick(), PuntoVentaTests.Todos())
                Assert.True(IO.File.Exists(pdf), pdf)
                Assert.Contains("Correo enviado con exito.", enviar())
                Dim eml As String = IO.File.ReadAllText(IO.Directory.GetFiles(carpeta, "*.eml").Single())
                Assert.Contains("asegurado@cliente.example", eml)
                Assert.Contains("Poliza_" & n & ".pdf", eml)
            Finally
                servidor.Kill()
                servidor.WaitForExit()
                programa.Valor("DELETE FROM EmpresaMail WHERE idEmpresa = 1")
                fnDatosEmpresaMail(1)
                For Each d As String In {carpeta, IO.Path.GetDirectoryName(pdf)}
                    If IO.Directory.Exists(d) Then IO.Directory.Delete(d, True)
                Next
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TripOfATransportOrderNeedsItsOriginAndIsSavedForTheOrder()
        EnMexico(AddressOf TripOfATransportOrderNeedsItsOriginAndIsSavedForTheOrderCuerpo)
    End Sub

    Private Sub TripOfATransportOrderNeedsItsOriginAndIsSavedForTheOrderCuerpo()
        Dim n As String = CatalogosTests.Unico("")
        Dim proveedor As Integer = CInt(programa.Valor("INSERT INTO Proveedor (idEmpresa, RFC, Nombre) VALUES (1, @r, @n); SELECT SCOPE_IDENTITY()", New SqlParameter("@r", "FLE" & n), New SqlParameter("@n", "Fletes " & n)))
        Dim pedido As Integer = CInt(programa.Valor("INSERT INTO Pedidos (idEmpresa, idProveedor, NombreProveedor, NumeroPedido, Fecha, Total) VALUES (1, @p, @n, 1, GETDATE(), 0); SELECT SCOPE_IDENTITY()",
                                                    New SqlParameter("@p", proveedor), New SqlParameter("@n", "Fletes " & n)))
        Dim unidad As Integer = CInt(programa.Valor("INSERT INTO TransportistaUnidades (Unidad) VALUES (@u); SELECT SCOPE_IDENTITY()", New SqlParameter("@u", "Torton " & n)))
        Dim orden As frmTransporteOrdenCompra = jalviTo.My.MyProject.Forms.frmTransporteOrdenCompra
        orden.Show()
        Application.DoEvents()
        Mensajes.Atendiendo(Sub() orden.btnBuscar.PerformClick(), ventana:=Sub(f)
                                                                                Dim b As frmBuscarTransporteOrdenCompra = CType(f, frmBuscarTransporteOrdenCompra)
                                                                                b.txtBuscar.Text = "Fletes " & n
                                                                                b.btnBuscar.PerformClick()
                                                                                b.dgPedidos.CurrentCell = b.dgPedidos.Rows(0).Cells("NumeroPedido")
                                                                                b.btnAceptar.PerformClick()
                                                                            End Sub)
        Assert.Equal(CStr(pedido), orden.txtidPedido.Text)
        Dim viajes = Function() CInt(programa.Valor("SELECT COUNT(*) FROM PedidoViaje WHERE idPedido = @p", New SqlParameter("@p", pedido)))
        Dim antes As Integer = -1
        Dim avisos = PuntoVentaTests.Modales(Sub() orden.btnViajes.PerformClick(),
            PuntoVentaTests.Con(Of frmPedidoViaje)(Sub(v)
                                                       v.cbUnidad.SelectedValue = unidad
                                                       v.txtDestino.Text = "Saltillo"
                                                       v.txtFechaViaje.Text = "15/12/2026"
                                                       Mensajes.Atendiendo(Sub() v.btnGuardar.PerformClick())
                                                       antes = viajes()
                                                       v.txtOrigen.Text = "Monterrey"
                                                       v.txtDestino.Text = "Saltillo"
                                                       v.txtFechaViaje.Text = "15/12/2026"
                                                       v.cbUnidad.SelectedValue = unidad
                                                       Mensajes.Atendiendo(Sub() v.btnGuardar.PerformClick())
                                                       Assert.Equal({"Torton " & n}, v.dgPedidoViaje.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Unidad").Value)))
                                                   End Sub))
        Assert.Equal(0, antes)
        Assert.Contains(avisos, Function(t) t.StartsWith("Por favor, revise la siguiente información"))
        Assert.Equal("Saltillo", programa.Valor("SELECT Destino FROM PedidoViaje WHERE idPedido = @p AND idUnidad = @u", New SqlParameter("@p", pedido), New SqlParameter("@u", unidad)))
        Assert.Equal(1, viajes())
        orden.Close()
    End Sub

    <Fact>
    Public Sub VehicleReportsShowThePeriodsSoldAndDamagedHolograms()
        EnMexico(AddressOf VehicleReportsShowThePeriodsSoldAndDamagedHologramsCuerpo)
    End Sub

    Private Sub VehicleReportsShowThePeriodsSoldAndDamagedHologramsCuerpo()
        Dim folio As Integer = New Random().Next(10000000, 99999999)
        Dim producto As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Estatus) VALUES (1, @i, 'Holograma 00', 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@i", "HOL" & folio)))
        Dim venta As Integer = CInt(programa.Valor("INSERT INTO Facturas (idEmpresa, Folio, Fecha, Total, Estatus) VALUES (1, 1, GETDATE(), 500, 'A'); SELECT SCOPE_IDENTITY()"))
        programa.Valor("INSERT INTO FacturasDetalle (idFactura, idProducto, Cantidad, TotalDetalle, FolioHolograma) VALUES (@f, @p, 1, 500, @h)", New SqlParameter("@f", venta), New SqlParameter("@p", producto), New SqlParameter("@h", folio))
        Dim lote As Integer = CInt(programa.Valor("INSERT INTO Hologramas (idEmpresa, idProducto, FechaEntrada, FolioInicial, FolioFinal) VALUES (1, @p, GETDATE(), @h, @h + 10); SELECT SCOPE_IDENTITY()", New SqlParameter("@p", producto), New SqlParameter("@h", folio)))
        programa.Valor("INSERT INTO HologramasDanados (idHolograma, FolioDanado) VALUES (@l, @h + 1)", New SqlParameter("@l", lote), New SqlParameter("@h", folio))
        Dim reportes As frmVehicularReportes = jalviTo.My.MyProject.Forms.frmVehicularReportes
        reportes.Show()
        Application.DoEvents()
        Dim columna = Function(link As String, col As String) As List(Of String)
                          Assert.Empty(PuntoVentaTests.Modales(Sub() FacturacionTests.Manejador(reportes, link, New LinkLabelLinkClickedEventArgs(Nothing)), PuntoVentaTests.Todos()))
                          Dim grid As DataGridView = reportes.crVehicularReportes.Controls.OfType(Of DataGridView)().Single()
                          Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) If(col Is Nothing, "", Convert.ToString(r.Cells(col).Value))).ToList()
                      End Function
        Assert.Contains(CStr(folio), columna("lnkDetalleHologramas_LinkClicked", "FolioHolograma"))
        Assert.Contains(CStr(folio), columna("lnkCorteCaja_LinkClicked", "FolioHolograma"))
        Assert.Contains(CStr(folio + 1), columna("lblHologramasDanados_LinkClicked", "FolioDanado"))
        For Each link As String In {"lnkResumen_LinkClicked", "lnkConsolidado_LinkClicked", "lblReporteCartaMensual_LinkClicked"}
            Assert.NotEmpty(columna(link, Nothing))
        Next
        reportes.Close()
    End Sub

    <Fact>
    Public Sub NotaryInvoiceIsSavedWithItsProvisionAndItsRelatedCfdi()
        Using fac As New FacturacionTests(programa)
            Dim d As FacturacionTests.Datos = fac.Sembrar()
            fac.Leer("IF NOT EXISTS (SELECT 1 FROM CatalogoTipoRelacion WHERE ClaveTipoRelacion = '04') INSERT INTO CatalogoTipoRelacion (ClaveTipoRelacion, TipoRelacion) VALUES ('04', 'Sustitución de los CFDI previos')")
            fac.Leer("IF NOT EXISTS (SELECT 1 FROM NOTARIA_TipoInmueble WHERE ClaveTipoInmueble = '01') INSERT INTO NOTARIA_TipoInmueble (ClaveTipoInmueble, TipoInmueble) VALUES ('01', 'Terreno')")
            Dim uuid As String = Guid.NewGuid().ToString().ToUpper()
            Dim previa As Integer = CInt(fac.Leer("INSERT INTO Facturas (idEmpresa, Folio, Fecha, Total, Estatus, UUID) VALUES (1, 88, GETDATE(), 100, 'A', @p0); SELECT SCOPE_IDENTITY()", uuid))
            Dim frm As frmFacturaNotaria33 = jalviTo.My.MyProject.Forms.frmFacturaNotaria33
            frm.Show()
            Application.DoEvents()
            FacturacionTests.Mensajes(Sub()
                                          frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                                          FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
                                          frm.txtCodigoCliente.Text = d.RFC
                                          FacturacionTests.Manejador(frm, "txtCodigoCliente_KeyPress", New KeyPressEventArgs(ChrW(13)), frm.txtCodigoCliente)
                                          frm.cbUsoCfdi.SelectedValue = "G03"
                                          frm.txtIdentificador.Text = d.Identificador
                                          FacturacionTests.Manejador(frm, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)), frm.txtIdentificador)
                                          frm.txtCantidad.Text = "1"
                                          frm.btnAgregar.PerformClick()
                                      End Sub)
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbMetodoPago.SelectedValue = "PUE"
            frm.txtEscritura.Text = "7788"
            PuntoVentaTests.Modales(Sub() FacturacionTests.Manejador(frm, "dgDetalle_CellContentClick", New DataGridViewCellEventArgs(frm.dgDetalle.Columns("clComplemento").Index, 0), frm.dgDetalle),
                PuntoVentaTests.Con(Of frmComplementoNotaria33)(Sub(c)
                                                                    c.cbTipoInmueble.SelectedValue = "01"
                                                                    c.txtCalle.Text = "Hidalgo" : c.txtMunicipio.Text = "Zapopan" : c.txtEstado.Text = "14" : c.txtCodigoPostal.Text = "45100"
                                                                    c.txtNumInstrumentoNotarial.Text = "7788" : c.txtFechaInstNotarial.Text = "10/12/2026"
                                                                    c.txtMontoOperacion.Text = "900000" : c.txtSubtotal.Text = "100" : c.txtIVA.Text = "16"
                                                                    c.txtNombreEnajenante.Text = "Vendedor" : c.txtRFCEnajenante.Text = "VEND010101AB1"
                                                                    c.txtNombreAdquiriente.Text = "Comprador" : c.txtRFCAdquiriente.Text = "COMP010101AB1"
                                                                    c.btnAceptar.PerformClick()
                                                                End Sub))
            PuntoVentaTests.Modales(Sub() frm.btnProvision.PerformClick(),
                PuntoVentaTests.Con(Of frmFacturaNotariaProvision33)(Sub(p)
                                                                         p.txtDerecho_Reg_Pub_Propiedad.Text = "3500" : p.txtAvaluos_Gastos.Text = "1200"
                                                                         p.txtImpuesto_Traslado_Dominio.Text = "18000" : p.txtISR.Text = "0" : p.txtIVA.Text = "0"
                                                                         p.txtTotal.Text = "22700"
                                                                         p.btnGuardar.PerformClick()
                                                                     End Sub))
            Dim relacion As New List(Of String)
            relacion.AddRange(PuntoVentaTests.Modales(Sub() frm.btnCFDiRelacionados.PerformClick(),
                PuntoVentaTests.Con(Of frmCFDiRelacionadosNotaria33)(Sub(r)
                                                                         r.btnAgregar.PerformClick()
                                                                         r.cbTipoRelacion.SelectedValue = "0"
                                                                         r.btnGuardar.PerformClick()
                                                                         r.cbTipoRelacion.SelectedValue = "04"
                                                                         r.txtFolio.Text = "88"
                                                                         FacturacionTests.Manejador(r, "txtFolio_Enter", EventArgs.Empty, r.txtFolio)
                                                                         Dim fila As DataGridViewRow = r.dgFacturas.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CStr(x.Cells("UUID").Value) = uuid)
                                                                         FacturacionTests.Manejador(r, "dgFacturas_CellContentClick", New DataGridViewCellEventArgs(0, fila.Index), r.dgFacturas)
                                                                         r.btnAgregar.PerformClick()
                                                                         r.btnGuardar.PerformClick()
                                                                     End Sub)))
            Assert.Contains("Debe seleccionar un comprobante", relacion)
            Assert.Contains("Debe seleccionar el tipo de relación.", relacion)
            Assert.Equal("04", frm.txtTipoRelacion.Text)

            Assert.DoesNotContain(FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()), Function(m) m.Contains("Error"))
            Dim idFactura As Integer = CInt(frm.txtidFacturaNotaria.Text)
            Assert.Equal(22700D, CDec(fac.Leer("SELECT Total FROM FacturasNotaria_DatosProvision WHERE idFactura = @p0", idFactura)))
            Assert.Equal(uuid, CStr(fac.Leer("SELECT UUID FROM FacturasCFDiRelacionados WHERE idFactura = @p0 AND idFacturaRelacionada = @p1", idFactura, previa)))
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ProcessNoteOfASaleNeedsItsTextAndIsListedWithItsUser()
        Using pos As New PuntoVentaTests(programa)
            Dim idTipoDocumento As Integer
            Dim codigo As String = pos.Sembrar(idTipoDocumento)
            Dim idFactura As Integer = pos.VenderTicket(idTipoDocumento, codigo, "1")
            Dim reporte As frmReporteVentasPeriodo = jalviTo.My.MyProject.Forms.frmReporteVentasPeriodo
            reporte.Show()
            Application.DoEvents()
            reporte.cbTipoDocumento.SelectedValue = idTipoDocumento
            reporte.btnBuscar.PerformClick()
            Dim fila As DataGridViewRow = reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("idFactura").Value) = idFactura)
            Dim notas = Function() CInt(programa.Valor("SELECT COUNT(*) FROM ObservacionesProcesos WHERE idFactura = @f", New SqlParameter("@f", idFactura)))
            Dim antes As Integer = -1
            Dim listadas As New List(Of String)
            Dim avisos = PuntoVentaTests.Modales(Sub() FacturacionTests.Manejador(reporte, "dgFacturas_CellContentClick", New DataGridViewCellEventArgs(2, fila.Index), reporte.dgFacturas),
                PuntoVentaTests.Con(Of frmObservacionesProceso)(Sub(o)
                                                                    Mensajes.Atendiendo(Sub() o.btnGuardar.PerformClick())
                                                                    antes = notas()
                                                                    o.txtObservaciones.Text = "Vidrio con ralladura, repetir templado"
                                                                    Mensajes.Atendiendo(Sub() o.btnGuardar.PerformClick())
                                                                    listadas.AddRange(o.dgObservacionesProceso.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Observaciones").Value) & " / " & CStr(r.Cells("NombreCompleto").Value)))
                                                                    ' A picked note saved twice is refused, not inserted again.
                                                                    o.dgObservacionesProceso.CurrentCell = o.dgObservacionesProceso.Rows(0).Cells("Observaciones")
                                                                    FacturacionTests.Manejador(o, "dgAjuste_CellClick", New DataGridViewCellEventArgs(0, 0), o.dgObservacionesProceso)
                                                                    Mensajes.Atendiendo(Sub() o.btnGuardar.PerformClick())
                                                                    Mensajes.Atendiendo(Sub() o.btnGuardar.PerformClick())
                                                                End Sub))
            Assert.Equal(0, antes)
            Assert.Contains(avisos, Function(t) t.StartsWith("Por favor, revise la siguiente información"))
            Assert.Equal(1, notas())
            Dim usuario As String = CStr(programa.Valor("SELECT NombreCompleto FROM Usuarios WHERE idUsuario = @u", New SqlParameter("@u", CInt(idUsuario))))
            Assert.Equal({"Vidrio con ralladura, repetir templado / " & usuario}, listadas)
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PolicyClientIsFoundByNameAndTakenFromTheList()
        Dim n As String = CatalogosTests.Unico("")
        Dim cliente As Integer = CInt(programa.Valor("INSERT INTO Cliente (idEmpresa, Nombre, RFC) VALUES (1, @n, @r); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Contratante " & n), New SqlParameter("@r", "CON" & n.Substring(0, 6) & "AB1")))
        Dim polizas As frmPolizasCliente = jalviTo.My.MyProject.Forms.frmPolizasCliente
        polizas.Show()
        Application.DoEvents()
        Assert.Equal({"Debe seleccionar una cotización."}, PuntoVentaTests.Modales(Sub() polizas.btnImprimir.PerformClick(), PuntoVentaTests.Todos()))
        polizas.txtCodigoCliente.Text = "Contratante " & n
        Dim fila As DataGridViewRow = polizas.dgClientes.Rows.Cast(Of DataGridViewRow)().Single()
        Assert.Equal(cliente, CInt(fila.Cells("idCliente").Value))
        FacturacionTests.Manejador(polizas, "dgClientes_CellContentClick", New DataGridViewCellEventArgs(1, fila.Index), polizas.dgClientes)
        Assert.Equal("CON" & n.Substring(0, 6) & "AB1", polizas.txtCodigoCliente.Text)
        Assert.Equal("Contratante " & n, polizas.txtNombreCliente.Text)
        Assert.Equal(CStr(cliente), polizas.arrDatosCliente(0))
        ' Enter on an RFC of no customer drops the customer taken before.
        polizas.txtCodigoCliente.Text = "SIN" & n.Substring(0, 6) & "AB1"
        FacturacionTests.Manejador(polizas, "txtCodigoCliente_KeyPress", New KeyPressEventArgs(ChrW(13)), polizas.txtCodigoCliente)
        Assert.Equal("", polizas.arrDatosCliente(0))
        polizas.Close()
    End Sub

End Class
