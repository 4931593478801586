Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' The industry modules: works (from a quote, materials, expenses, travel allowances),
''' the notary's data and stamped invoice, dental orders, annual rents' policies, transport orders,
''' vehicle holograms, pharmacy prescriptions, glass tempering processes and the gym report.
''' </summary>
<Collection("Programa")>
Public Class VerticalesTests

    Private ReadOnly programa As Programa

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
    End Sub

    ''' <summary>Runs as the program does after frmPrincipal's Load: dates are read as es-MX (dd/mm/yyyy).</summary>
    Private Shared Sub ComoElPrograma(ByVal accion As Action)
        Dim cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-MX")
        Try
            accion()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    <Fact>
    Public Sub ObraDocumentTypeIsSavedRenamedAndDeleted()
        Dim tipo As String = CatalogosTests.Unico("OT")
        Using catalogo As New frmObraTipoDocumento
            catalogo.Show()
            Application.DoEvents()
            Assert.Contains("no puede ser blanco", String.Join("|", Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick())))
            catalogo.txtObraTipoDocumento.Text = tipo
            Assert.Empty(Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick()))
            Dim id As Integer = CInt(programa.Valor("SELECT idObraTipoDocumento FROM ObraTipoDocumento WHERE ObraTipoDocumento = @t", New SqlParameter("@t", tipo)))

            Elegir(catalogo.dgObraTipoDocumento, "ObraTipoDocumento", tipo)
            catalogo.txtObraTipoDocumento.Text = tipo & "X"
            Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick())
            Assert.Equal(tipo & "X", programa.Valor("SELECT ObraTipoDocumento FROM ObraTipoDocumento WHERE idObraTipoDocumento = @id", New SqlParameter("@id", id)))

            catalogo.txtObraTipoDocumento.Text = tipo & "X"
            catalogo.btnBuscar.PerformClick()
            Elegir(catalogo.dgObraTipoDocumento, "ObraTipoDocumento", tipo & "X")
            Mensajes.Atendiendo(Sub() catalogo.btnEliminar.PerformClick(), "Yes")
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM ObraTipoDocumento WHERE idObraTipoDocumento = @id", New SqlParameter("@id", id))))
            catalogo.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DentalOrderNeedsItsClientAndIsSavedForTheCompany()
        ComoElPrograma(AddressOf DentalOrderNeedsItsClientAndIsSavedForTheCompanyCuerpo)
    End Sub

    Private Sub DentalOrderNeedsItsClientAndIsSavedForTheCompanyCuerpo()
        Dim cliente As Integer = NuevoCliente()
        Dim orden As String = CatalogosTests.Unico("DO")
        Using ordenes As New frmDentalOrdenesTrabajo
            ordenes.Show()
            Application.DoEvents()
            ordenes.txtNumeroOrdenTrabajo.Text = orden
            ordenes.txtNombrePaciente.Text = "Paciente " & orden
            ordenes.txtTipoTrabajo.Text = "Corona"
            ordenes.cbCliente.SelectedIndex = -1
            Assert.NotEmpty(Mensajes.Atendiendo(Sub() ordenes.btnGuardar.PerformClick()))
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM DentalOrdenTrabajo WHERE NumeroOrdenTrabajo = @o", New SqlParameter("@o", orden))))

            ordenes.cbCliente.SelectedValue = cliente
            ordenes.txtNumeroUnidades.Text = "3"
            Assert.Empty(Mensajes.Atendiendo(Sub() ordenes.btnGuardar.PerformClick()))
            Assert.Equal(cliente, CInt(programa.Valor("SELECT idCliente FROM DentalOrdenTrabajo WHERE NumeroOrdenTrabajo = @o AND idEmpresa = @e",
                                                       New SqlParameter("@o", orden), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))))
            Assert.Equal(3, CInt(programa.Valor("SELECT NumeroUnidades FROM DentalOrdenTrabajo WHERE NumeroOrdenTrabajo = @o", New SqlParameter("@o", orden))))
            Assert.Equal(Date.Today, CDate(programa.Valor("SELECT FechaInicio FROM DentalOrdenTrabajo WHERE NumeroOrdenTrabajo = @o", New SqlParameter("@o", orden))).Date)
            ordenes.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PolicyIsSavedForTheInvoiceOfItsFolioPrintedAndCancelled()
        ComoElPrograma(AddressOf PolicyIsSavedForTheInvoiceOfItsFolioPrintedAndCancelledCuerpo)
    End Sub

    Private Sub PolicyIsSavedForTheInvoiceOfItsFolioPrintedAndCancelledCuerpo()
        Dim serie As String = CatalogosTests.Unico("R").Substring(0, 6)
        Dim numero As Integer = New Random().Next(100000, 999999)
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("INSERT INTO Facturas (idEmpresa, idCliente, Serie, Folio, Estatus) VALUES (@e, @c, @s, 7, 'A')", cn)
                cmd.Parameters.AddWithValue("@e", CInt(DatosEmpresa.idEmpresa))
                cmd.Parameters.AddWithValue("@c", NuevoCliente())
                cmd.Parameters.AddWithValue("@s", serie)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Using renta As New frmRentaAnual
            renta.Show()
            Application.DoEvents()
            renta.txtSerie.Text = serie
            renta.txtFolio.Text = "8"
            renta.txtNumero.Text = CStr(numero)
            renta.txtFechaInicio.Text = "01/01/2026"
            renta.txtFechaFin.Text = "31/12/2026"
            Assert.Contains("No existe la factura", String.Join("|", Mensajes.Atendiendo(Sub() renta.btnGuardar.PerformClick())))

            renta.txtFolio.Text = "7"
            renta.txtFechaFin.Text = "01/01/2025"
            Assert.Contains("posterior a la de inicio", String.Join("|", Mensajes.Atendiendo(Sub() renta.btnGuardar.PerformClick())))
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM Polizas WHERE Numero = @n", New SqlParameter("@n", numero))))

            renta.txtFechaFin.Text = "31/12/2026"
            Assert.Contains("Póliza guardada.", String.Join("|", Mensajes.Atendiendo(Sub() renta.btnGuardar.PerformClick())))
            Dim id As Integer = CInt(renta.txtidPoliza.Text)
            Assert.Equal(New Date(2026, 12, 31), CDate(programa.Valor("SELECT FechaFin FROM Polizas WHERE idPoliza = @id", New SqlParameter("@id", id))).Date)
            Assert.Equal(serie, programa.Valor("SELECT F.Serie FROM Polizas P INNER JOIN Facturas F ON F.idFactura = P.idFactura WHERE P.idPoliza = @id", New SqlParameter("@id", id)))

            Dim pdf As String = CStr(programa.Valor("SELECT RutaPDF FROM Polizas WHERE idPoliza = @id", New SqlParameter("@id", id)))
            Mensajes.Atendiendo(Sub() renta.btnImprimir.PerformClick())
            Assert.True(File.Exists(pdf.Replace("\", "/")) OrElse File.Exists(pdf), pdf)

            Mensajes.Atendiendo(Sub() renta.btnEliminar.PerformClick(), "Yes")
            Assert.Equal("C", programa.Valor("SELECT Estatus FROM Polizas WHERE idPoliza = @id", New SqlParameter("@id", id)))
            renta.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NotaryDataAreRequiredSavedAndLoadedAgainForTheCompany()
        Dim curp As String = CatalogosTests.Unico("CURP").PadRight(18, "X"c)
        Using notario As New frmDatosNotario
            notario.Show()
            Application.DoEvents()
            notario.txtNumNotaria.Text = "12"
            notario.txtEntidadFederativa.Text = "Jalisco"
            notario.txtAdscripcion.Text = "Guadalajara"
            notario.txtCURP.Text = ""
            Assert.Contains("Capture el número de notaría", String.Join("|", Mensajes.Atendiendo(Sub() notario.btnGuardar.PerformClick())))
            notario.txtCURP.Text = curp
            Assert.Contains("Datos del notario guardados.", String.Join("|", Mensajes.Atendiendo(Sub() notario.btnGuardar.PerformClick())))
        End Using
        Using notario As New frmDatosNotario
            notario.Show()
            Application.DoEvents()
            Assert.Equal(curp, notario.txtCURP.Text)
            notario.txtNumNotaria.Text = "15"
            Mensajes.Atendiendo(Sub() notario.btnGuardar.PerformClick())
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM NOTARIA_DatosNotario WHERE idEmpresa = @e", New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))))
        Assert.Equal(15, CInt(programa.Valor("SELECT NumNotaria FROM NOTARIA_DatosNotario WHERE idEmpresa = @e", New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))))
    End Sub

    <Fact>
    Public Sub TransportUnitsGlassProcessesAndOtherWorkDocumentsAreSaved()
        Dim clave As String = CatalogosTests.Unico("V")
        Using unidades As New frmTransporteUnidades
            unidades.Show()
            Application.DoEvents()
            unidades.txtUnidad.Text = clave
            Assert.Empty(Mensajes.Atendiendo(Sub() unidades.btnGuardar.PerformClick()))
            unidades.Close()
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM TransportistaUnidades WHERE Unidad = @c", New SqlParameter("@c", clave))))

        Using procesos As New frmProcesoTempladora
            procesos.Show()
            Application.DoEvents()
            procesos.txtClaveProcesoTempladora.Text = clave
            procesos.txtColor.Text = CStr(Color.Teal.ToArgb())
            Assert.Equal(Color.Teal.ToArgb(), procesos.txtColor.BackColor.ToArgb())
            Assert.Empty(Mensajes.Atendiendo(Sub() procesos.btnGuardar.PerformClick()))
            procesos.Close()
        End Using
        Assert.Equal(Color.Teal.ToArgb(), CInt(programa.Valor("SELECT Color FROM ProcesoTempladora WHERE ClaveProcesoTempladora = @c", New SqlParameter("@c", clave))))

        Using otros As New frmObraTipoOtroDocumento
            otros.Show()
            Application.DoEvents()
            otros.txtObraTipoOtroDocumento.Text = clave
            Assert.Empty(Mensajes.Atendiendo(Sub() otros.btnGuardar.PerformClick()))
            otros.Close()
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM ObraTipoOtroDocumento WHERE ObraTipoOtroDocumento = @c", New SqlParameter("@c", clave))))
    End Sub

    <Fact>
    Public Sub TransportOperatorIsSavedAndRefusedTwice()
        Dim nombre As String = CatalogosTests.Unico("Operador ")
        Using operadores As New frmTransporteOperadores
            operadores.Show()
            Application.DoEvents()
            operadores.txtNombre.Text = nombre
            operadores.cbEstatus.SelectedValue = "A"
            Assert.Empty(Mensajes.Atendiendo(Sub() operadores.btnGuardar.PerformClick()))
            operadores.txtNombre.Text = nombre
            operadores.cbEstatus.SelectedValue = "A"
            Assert.Contains("Operador existe.", String.Join("|", Mensajes.Atendiendo(Sub() operadores.btnGuardar.PerformClick())))
            operadores.Close()
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM TransportistaOperadores WHERE Nombre = @n", New SqlParameter("@n", nombre))))
    End Sub

    <Fact>
    Public Sub GymReportListsTheMembersDueInThePeriodOnly()
        ComoElPrograma(AddressOf GymReportListsTheMembersDueInThePeriodOnlyCuerpo)
    End Sub

    Private Sub GymReportListsTheMembersDueInThePeriodOnlyCuerpo()
        Dim dentro As Integer = NuevoCliente()
        Dim fuera As Integer = NuevoCliente()
        programa.Valor("UPDATE Cliente SET FechaProximoPago = @f WHERE idCliente = @id", New SqlParameter("@f", Date.Today.AddDays(3)), New SqlParameter("@id", dentro))
        programa.Valor("UPDATE Cliente SET FechaProximoPago = @f WHERE idCliente = @id", New SqlParameter("@f", Date.Today.AddDays(40)), New SqlParameter("@id", fuera))
        Using reporte As New frmReporteGYMProximosVencer
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.Show()))
            reporte.dtpFechaInicial.Value = Date.Today
            reporte.dtpFechaFinal.Value = Date.Today.AddDays(7)
            Assert.Empty(Mensajes.Atendiendo(Sub() reporte.btnBuscar.PerformClick()))
            Dim ids As List(Of Integer) = reporte.dgCotizaciones.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells("idCliente").Value)).ToList()
            Assert.Contains(dentro, ids)
            Assert.DoesNotContain(fuera, ids)
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WorkIsMadeFromItsQuoteAndItsMaterialsLeaveTheStock()
        ComoElPrograma(AddressOf WorkIsMadeFromItsQuoteAndItsMaterialsLeaveTheStockCuerpo)
    End Sub

    Private Sub WorkIsMadeFromItsQuoteAndItsMaterialsLeaveTheStockCuerpo()
        Dim n As String = CatalogosTests.Unico("")
        Dim empresa As Integer = CInt(DatosEmpresa.idEmpresa)
        Dim tipo As Integer = CInt(programa.Valor("INSERT INTO TipoObra (TipoObra) VALUES (@n); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Puente " & n)))
        Dim empleado As Integer = CInt(programa.Valor("INSERT INTO Empleados (idEmpresa, NombreEmpleado, Estatus) VALUES (@e, @n, 'A'); SELECT SCOPE_IDENTITY()",
                                                      New SqlParameter("@e", empresa), New SqlParameter("@n", "Ingeniero " & n)))
        Dim cliente As Integer = NuevoCliente()
        programa.Valor("UPDATE Cliente SET RFC = 'XAXX010101000' WHERE idCliente = @c", New SqlParameter("@c", cliente))
        Dim producto As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Precio, Existencia, Estatus) VALUES (@e, @i, 'Cemento', 180, 50, 'A'); SELECT SCOPE_IDENTITY()",
                                                      New SqlParameter("@e", empresa), New SqlParameter("@i", "CEM" & n)))
        Dim cotizacion As Integer = CInt(programa.Valor("INSERT INTO Cotizaciones (idEmpresa, idCliente, NumeroCotizacion, Fecha, SubTotalAntesDescuento, ImporteDescuento, ImporteIVA, Total, Estatus) " &
                                                        "VALUES (@e, @c, 1, GETDATE(), 1000, 0, 160, 1160, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@e", empresa), New SqlParameter("@c", cliente)))
        programa.Valor("INSERT INTO CotizacionesDetalle (idCotizacion, idProducto, Cantidad) VALUES (@c, @p, 1)", New SqlParameter("@c", cotizacion), New SqlParameter("@p", producto))

        Dim obra As frmObra = jalviTo.My.MyProject.Forms.frmObra
        obra.Show()
        Application.DoEvents()
        obra.txtDescripcion.Text = "Obra " & n
        Assert.Contains("no puede ser blanco", String.Join("|", Mensajes.Atendiendo(Sub() obra.btnGuardar.PerformClick())))
        Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM Obras WHERE Descripcion = @d", New SqlParameter("@d", "Obra " & n))))

        Dim teclear As MethodInfo = GetType(frmObra).GetMethod("frmObra_KeyUp", BindingFlags.Instance Or BindingFlags.NonPublic)
        Mensajes.Atendiendo(Sub() teclear.Invoke(obra, {obra, New KeyEventArgs(Keys.T Or Keys.Control)}),
                            ventana:=Sub(f)
                                         Dim notas As DataGridView = CType(f, frmConvertirCotizacionObra).dgNotas
                                         notas.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("clidCotizacion").Value) = cotizacion).Cells("clFacturar").Value = True
                                         CType(f, frmConvertirCotizacionObra).btnAceptar.PerformClick()
                                     End Sub)
        Assert.Equal(CStr(cliente), obra.txtidCliente.Text)
        obra.txtDescripcion.Text = "Obra " & n
        obra.cbTipoObra.SelectedValue = tipo
        obra.cbEmpleadoResponsable.SelectedValue = empleado
        obra.txtFechaInicioContrato.Text = "01/02/2026"
        obra.txtFechaFinContrato.Text = "30/06/2026"
        obra.txtPrecioPresupuesto.Text = "250000"
        obra.cbEstatus.SelectedValue = "A"
        obra.txtAnno.Text = "2026"
        Assert.Contains("Obra guardada correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() obra.btnGuardar.PerformClick())))
        Dim idObra As Integer = CInt(programa.Valor("SELECT idObra FROM Obras WHERE Descripcion = @d AND idCliente = @c AND idPresupuesto = @q AND idProducto = @p",
                                                    New SqlParameter("@d", "Obra " & n), New SqlParameter("@c", cliente), New SqlParameter("@q", cotizacion), New SqlParameter("@p", producto)))
        Assert.Equal(1160.0, CDbl(programa.Valor("SELECT Total FROM Obras WHERE idObra = @o", New SqlParameter("@o", idObra))))

        Mensajes.Atendiendo(Sub() obra.btnMateriales.PerformClick(), ventana:=Sub(f)
                                                                                  Dim m As frmObraMateriales = CType(f, frmObraMateriales)
                                                                                  m.txtIdentificador.Text = "CEM" & n
                                                                                  m.txtCantidad.Text = "4"
                                                                                  m.btnAgregar.PerformClick()
                                                                              End Sub)
        Assert.Equal(46.0, CDbl(programa.Valor("SELECT Existencia FROM Productos WHERE idProducto = @p", New SqlParameter("@p", producto))))
        Assert.Equal(720.0, CDbl(programa.Valor("SELECT dbo.fnObraMateriales(@o)", New SqlParameter("@o", idObra))))
        Assert.Equal(720.0, CDbl(obra.dgObra.Rows(0).Cells("Acumulado").Value))
        obra.Close()
    End Sub

    <Fact>
    Public Sub NotaryInvoiceCarriesItsDeedComplementIntoTheStampedXml()
        Using fac As New FacturacionTests(programa)
            Dim d As FacturacionTests.Datos = fac.Sembrar()
            fac.Leer("IF NOT EXISTS (SELECT 1 FROM NOTARIA_TipoInmueble WHERE ClaveTipoInmueble = '01') INSERT INTO NOTARIA_TipoInmueble (ClaveTipoInmueble, TipoInmueble) VALUES ('01', 'Terreno')")
            fac.Leer("IF NOT EXISTS (SELECT 1 FROM NOTARIA_DatosNotario WHERE idEmpresa = 1) INSERT INTO NOTARIA_DatosNotario (idEmpresa, NumNotaria, EntidadFederativa, Adscripcion, CURP) VALUES (1, 12, '14', 'Guadalajara', 'AAAA010101HJCRRN09')")
            Using timbrado As Process = fac.IniciarTimbrado()
                Try
                    fac.CertificadoDePrueba()
                    Using frm As New frmFacturaNotaria33
                        frm.Show()
                        Application.DoEvents()
                        Assert.Empty(FacturacionTests.Mensajes(Sub()
                                                                   frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                                                                   FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
                                                                   frm.txtCodigoCliente.Text = d.RFC
                                                                   FacturacionTests.Manejador(frm, "txtCodigoCliente_KeyPress", New KeyPressEventArgs(ChrW(13)), frm.txtCodigoCliente)
                                                                   frm.cbUsoCfdi.SelectedValue = "G03"
                                                                   frm.txtIdentificador.Text = d.Identificador
                                                                   FacturacionTests.Manejador(frm, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)), frm.txtIdentificador)
                                                                   frm.txtCantidad.Text = "1"
                                                                   frm.btnAgregar.PerformClick()
                                                               End Sub))
                        frm.cbFormaPago.SelectedValue = "01"
                        frm.cbMetodoPago.SelectedValue = "PUE"
                        frm.txtEscritura.Text = "4521"
                        Dim complemento = Function(completo As Boolean) PuntoVentaTests.Modales(
                            Sub() FacturacionTests.Manejador(frm, "dgDetalle_CellContentClick", New DataGridViewCellEventArgs(frm.dgDetalle.Columns("clComplemento").Index, 0), frm.dgDetalle),
                            PuntoVentaTests.Con(Of frmComplementoNotaria33)(Sub(c)
                                                                                c.cbTipoInmueble.SelectedValue = "01"
                                                                                c.txtCalle.Text = "Av. Juárez" : c.txtMunicipio.Text = "Guadalajara" : c.txtEstado.Text = "14" : c.txtCodigoPostal.Text = "44100"
                                                                                c.txtNumInstrumentoNotarial.Text = "4521" : c.txtFechaInstNotarial.Text = "10/12/2026"
                                                                                c.txtMontoOperacion.Text = "1500000" : c.txtSubtotal.Text = "100" : c.txtIVA.Text = "16"
                                                                                c.txtNombreEnajenante.Text = "Vendedor" : c.txtRFCEnajenante.Text = "VEND010101AB1"
                                                                                c.txtNombreAdquiriente.Text = If(completo, "Comprador", "")
                                                                                c.txtRFCAdquiriente.Text = "COMP010101AB1"
                                                                                c.btnAceptar.PerformClick()
                                                                            End Sub))
                        Assert.Contains("Capture los datos del inmueble, de la operación, del enajenante y del adquiriente.", complemento(False))
                        Assert.Empty(frm.DatosAdquirienteList)
                        complemento(True)

                        Assert.DoesNotContain(FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()), Function(m) m.Contains("Error"))
                        Dim idFactura As Integer = CInt(frm.txtidFacturaNotaria.Text)
                        ' 100 plus 16% VAT.
                        Assert.Equal(116D, CDec(fac.Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)))
                        Assert.Equal("F", fac.Leer("SELECT Serie FROM Facturas WHERE idFactura = @p0", idFactura))
                        Assert.Equal("4521", CStr(fac.Leer("SELECT NotariaEscritura FROM Facturas WHERE idFactura = @p0", idFactura)))
                        Assert.Equal("COMP010101AB1", CStr(fac.Leer("SELECT RFC FROM FacturasNotaria_DatosAdquiriente WHERE idFactura = @p0", idFactura)))
                        Assert.Equal(1500000D, CDec(fac.Leer("SELECT MontoOperacion FROM FacturasNotaria_DatosOperacion WHERE idFactura = @p0", idFactura)))
                        ' The private key written for the seal is not left in the program folder.
                        Assert.False(File.Exists(RutaAplicacion & "pkey.key.pem"))

                        FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick())
                        Dim uuid As String = CStr(fac.Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", idFactura))
                        Assert.False(File.Exists(RutaAplicacion & "pkey.key.pem"))
                        Dim xml As New Xml.XmlDocument()
                        xml.LoadXml(File.ReadAllText(frm.txtRutaXML.Text.Replace("\", "/")))
                        Assert.Equal(uuid, CType(xml.GetElementsByTagName("tfd:TimbreFiscalDigital")(0), Xml.XmlElement).GetAttribute("UUID"))
                        Dim notario As Xml.XmlElement = CType(xml.GetElementsByTagName("notariospublicos:DatosNotario")(0), Xml.XmlElement)
                        Assert.Equal("12", notario.GetAttribute("NumNotaria"))
                        Assert.Equal("Comprador", CType(xml.GetElementsByTagName("notariospublicos:DatosUnAdquiriente")(0), Xml.XmlElement).GetAttribute("Nombre"))
                    End Using
                Finally
                    timbrado.Kill()
                End Try
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub TransportOrderIsSavedFoundAgainWithItsLinesAndPrinted()
        ComoElPrograma(AddressOf TransportOrderIsSavedFoundAgainWithItsLinesAndPrintedCuerpo)
    End Sub

    Private Sub TransportOrderIsSavedFoundAgainWithItsLinesAndPrintedCuerpo()
        Dim n As String = CatalogosTests.Unico("")
        Dim empresa As Integer = CInt(DatosEmpresa.idEmpresa)
        programa.Valor("INSERT INTO Proveedor (idEmpresa, RFC, Nombre) VALUES (@e, @r, @n)", New SqlParameter("@e", empresa), New SqlParameter("@r", "TRA" & n), New SqlParameter("@n", "Diesel " & n))
        Dim unidad As Integer = CInt(programa.Valor("INSERT INTO UnidadMedida (UnidadMedida, ClaveUnidadMedida) VALUES ('Litro', 'LTR'); SELECT SCOPE_IDENTITY()"))
        Dim familia As Integer = CInt(programa.Valor("INSERT INTO TipoProducto (Descripcion, TipoProducto, idEmpresa) VALUES ('Combustibles', 'Combustibles', @e); SELECT SCOPE_IDENTITY()", New SqlParameter("@e", empresa)))
        programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, PrecioCompra, AplicaIVA, Existencia, idUnidadMedida, idTipoProducto, Estatus) VALUES (@e, @i, 'Diesel', 20, 1, 0, @u, @f, 'A')",
                       New SqlParameter("@e", empresa), New SqlParameter("@i", "DSL" & n), New SqlParameter("@u", unidad), New SqlParameter("@f", familia))
        programa.Valor("IF NOT EXISTS (SELECT 1 FROM EmpresaImpuestos WHERE idEmpresa = 1) INSERT INTO EmpresaImpuestos (idEmpresa, IVA) VALUES (1, 16)")
        fnDatosEmpresaImpuestos(1)
        Dim orden As frmTransporteOrdenCompra = jalviTo.My.MyProject.Forms.frmTransporteOrdenCompra
        orden.Show()
        Application.DoEvents()
        Assert.Contains("Información incompleta en los datos de la Orden de compra.", String.Join("|", Mensajes.Atendiendo(Sub() orden.btnGuardar.PerformClick())))

        Dim manejar = Sub(nombre As String, control As Object, e As EventArgs) GetType(frmTransporteOrdenCompra).GetMethod(nombre, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(orden, {control, e})
        orden.txtCodigoProveedor.Text = "TRA" & n
        manejar("txtCodigoProveedor_Enter", orden.txtCodigoProveedor, EventArgs.Empty)
        manejar("dgProveedores_CellContentClick", orden.dgProveedores, New DataGridViewCellEventArgs(1, 0))
        orden.txtIdentificador.Text = "DSL" & n
        manejar("dgProductos_CellContentClick", orden.dgProductos, New DataGridViewCellEventArgs(1, 0))
        orden.txtCantidad.Text = "100"
        Mensajes.Atendiendo(Sub() orden.btnAgregar.PerformClick())
        Assert.Contains("Orden de compra guardada correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() orden.btnGuardar.PerformClick())))
        Dim idPedido As Integer = CInt(orden.txtidPedido.Text)
        Assert.Equal(2320.0, CDbl(programa.Valor("SELECT Total FROM Pedidos WHERE idPedido = @p", New SqlParameter("@p", idPedido))), 2)
        Assert.Equal(100.0, CDbl(programa.Valor("SELECT Cantidad FROM PedidosDetalle WHERE idPedido = @p", New SqlParameter("@p", idPedido))))

        orden.btnLimpiar.PerformClick()
        Assert.Equal("", orden.txtidPedido.Text)
        Mensajes.Atendiendo(Sub() orden.btnBuscar.PerformClick(), ventana:=Sub(f)
                                                                                Dim b As frmBuscarTransporteOrdenCompra = CType(f, frmBuscarTransporteOrdenCompra)
                                                                                b.txtBuscar.Text = "Diesel " & n
                                                                                b.btnBuscar.PerformClick()
                                                                                b.dgPedidos.CurrentCell = b.dgPedidos.Rows(0).Cells("NumeroPedido")
                                                                                b.btnAceptar.PerformClick()
                                                                            End Sub)
        Assert.Equal(CStr(idPedido), orden.txtidPedido.Text)
        Assert.Equal(1, orden.dgDetalle.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        Dim pdf As String = orden.txtRutaPDF.Text
        Mensajes.Atendiendo(Sub() orden.btnImprimir.PerformClick())
        Assert.True(File.Exists(pdf.Replace("\", "/")) OrElse File.Exists(pdf), pdf)
        orden.Close()
    End Sub

    <Fact>
    Public Sub HologramBatchIsRegisteredOnceAndTheTillSellsOnlyItsUnusedUndamagedFolios()
        Using pos As New PuntoVentaTests(programa)
            Dim idTipoDocumento As Integer
            Dim codigo As String = pos.Sembrar(idTipoDocumento)
            pos.Leer("IF NOT EXISTS (SELECT 1 FROM TipoProducto) INSERT INTO TipoProducto (Descripcion, TipoProducto, idEmpresa) VALUES ('Hologramas', 'Hologramas', 1)")
            Dim folio As Integer = New Random().Next(100000, 900000)
            pos.Leer("UPDATE Productos SET idTipoProducto = (SELECT MIN(idTipoProducto) FROM TipoProducto) WHERE Identificador = @p0", codigo)
            Dim hologramas As frmVehicularHologramaFolios = jalviTo.My.MyProject.Forms.frmVehicularHologramaFolios
            hologramas.Show()
            Application.DoEvents()
            Dim registrar = Function() PuntoVentaTests.Modales(Sub()
                                                                    hologramas.txtIdentificador.Text = codigo
                                                                    GetType(frmVehicularHologramaFolios).GetMethod("dgProductos_CellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).
                                                                        Invoke(hologramas, {hologramas.dgProductos, New DataGridViewCellEventArgs(1, 0)})
                                                                    hologramas.txtFolioInicial.Text = CStr(folio)
                                                                    hologramas.txtFolioFinal.Text = CStr(folio + 99)
                                                                    hologramas.cbEstatus.SelectedValue = "A"
                                                                    hologramas.btnGuardar.PerformClick()
                                                                End Sub, PuntoVentaTests.Todos())
            Assert.Empty(registrar())
            Assert.Equal(folio + 99, CInt(pos.Leer("SELECT FolioFinal FROM Hologramas H JOIN Productos P ON P.idProducto = H.idProducto WHERE H.FolioInicial = @p0 AND P.Identificador = @p1", folio, codigo)))
            Assert.Equal({"El rango de folios ya existe."}, registrar())
            hologramas.btnBuscar.PerformClick()
            Dim lote As DataGridViewRow = hologramas.dgHolograma.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("FolioInicial").Value) = folio)
            PuntoVentaTests.Modales(Sub() FacturacionTests.Manejador(hologramas, "dgHolograma_CellContentClick", New DataGridViewCellEventArgs(0, lote.Index), hologramas.dgHolograma),
                                    PuntoVentaTests.Con(Of frmHologramasDanados)(Sub(d)
                                                                                     d.txtFolioDanado.Text = CStr(folio + 2)
                                                                                     d.txtObservaciones.Text = "Roto al pegarlo"
                                                                                     d.txtFechaCaptura.Text = "05/12/2026"
                                                                                     d.btnGuardar.PerformClick()
                                                                                 End Sub))
            Assert.Equal(1, CInt(pos.Leer("SELECT COUNT(*) FROM HologramasDanados WHERE FolioDanado = @p0", folio + 2)))
            hologramas.Close()

            Dim vehicular As String = ContaConfiguracion.ModuloVehicular
            ContaConfiguracion.ModuloVehicular = "1"
            Try
                Using caja As New frmContenedorPuntoVenta
                    caja.Show()
                    Application.DoEvents()
                    Dim venta As frmPuntodeVenta = caja.VentaActiva
                    venta.cbTipoDocumento.SelectedValue = idTipoDocumento
                    Dim agregar = Function(f As Integer) PuntoVentaTests.Modales(Sub()
                                                                                     venta.txtIdentificador.Text = codigo
                                                                                     GetType(frmPuntodeVenta).GetMethod("txtIdentificador_KeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).
                                                                                         Invoke(venta, {venta, New KeyPressEventArgs(ChrW(13))})
                                                                                     venta.txtCantidad.Text = "1"
                                                                                     venta.txtPlacas.Text = "JAL1234"
                                                                                     venta.txtFolioHolograma.Text = CStr(f)
                                                                                     venta.btnAgregar.PerformClick()
                                                                                 End Sub, PuntoVentaTests.Todos())
                    Assert.Equal({"Este folio no se encuentra registrado."}, agregar(folio + 100))
                    Assert.Equal({"Este folio se encuentra registrado como dañado."}, agregar(folio + 2))
                    Assert.Empty(agregar(folio + 1))
                    PuntoVentaTests.Modales(Sub() venta.btnGuardar.PerformClick(), PuntoVentaTests.Cobrando(Nothing))
                    Assert.Equal("JAL1234", CStr(pos.Leer("SELECT Placas FROM FacturasDetalle WHERE FolioHolograma = @p0", CStr(folio + 1))))
                    Assert.Equal({"Este folio ya fue utilizado."}, agregar(folio + 1))
                End Using
            Finally
                ContaConfiguracion.ModuloVehicular = vehicular
            End Try

            ' A batch picked from the list on a newly opened screen is edited without picking its type again.
            hologramas = jalviTo.My.MyProject.Forms.frmVehicularHologramaFolios
            hologramas.Show()
            Application.DoEvents()
            Elegir(hologramas.dgHolograma, "FolioInicial", CStr(folio))
            hologramas.txtFolioFinal.Text = CStr(folio + 199)
            ComoElPrograma(Sub()
                               hologramas.txtFecha.Text = "05/12/2026"
                               Assert.Equal({"Información guardada correctamente."}, PuntoVentaTests.Modales(Sub() hologramas.btnGuardar.PerformClick(), PuntoVentaTests.Todos()))
                           End Sub)
            Assert.Equal(folio + 199, CInt(pos.Leer("SELECT FolioFinal FROM Hologramas WHERE FolioInicial = @p0", folio)))
            hologramas.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PrescriptionMedicineIsSoldOnlyWithItsDoctorAndRecipeAndIsReported()
        Using pos As New PuntoVentaTests(programa)
            Dim idTipoDocumento As Integer
            Dim codigo As String = pos.Sembrar(idTipoDocumento)
            pos.Leer("UPDATE Productos SET RequiereReceta = 1 WHERE Identificador = @p0", codigo)
            Dim cedula As String = CatalogosTests.Unico("CED")
            Dim doctores As frmDoctores = jalviTo.My.MyProject.Forms.frmDoctores
            doctores.Show()
            Application.DoEvents()
            doctores.txtNombre.Text = "Dra. " & cedula
            doctores.txtDireccion.Text = "Av. Vallarta 100"
            doctores.txtTelefonos.Text = "3312345678"
            doctores.txtCedula.Text = cedula
            Assert.Empty(PuntoVentaTests.Modales(Sub() doctores.btnGuardar.PerformClick(), PuntoVentaTests.Todos()))
            doctores.Close()
            Dim idDoctor As Integer = CInt(pos.Leer("SELECT idDoctor FROM Doctores WHERE Cedula = @p0", cedula))

            Dim receta As String = CatalogosTests.Unico("R")
            Using caja As New frmContenedorPuntoVenta
                caja.Show()
                Application.DoEvents()
                Dim venta As frmPuntodeVenta = caja.VentaActiva
                venta.cbTipoDocumento.SelectedValue = idTipoDocumento
                Dim agregar = Function(inspector As Func(Of Form, Boolean)) PuntoVentaTests.Modales(Sub()
                                                                                                       venta.txtIdentificador.Text = codigo
                                                                                                       GetType(frmPuntodeVenta).GetMethod("txtIdentificador_KeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).
                                                                                                           Invoke(venta, {venta, New KeyPressEventArgs(ChrW(13))})
                                                                                                       venta.txtCantidad.Text = "2"
                                                                                                       venta.btnAgregar.PerformClick()
                                                                                                   End Sub, inspector)
                Assert.Contains("Este producto requiere RECETA", agregar(PuntoVentaTests.Todos()))
                Assert.Equal(0, venta.dgDetalle.Rows.Count)
                agregar(PuntoVentaTests.Con(Of frmPuntoVentaDatosReceta)(Sub(r)
                                                                             r.txtDoctor.Text = cedula
                                                                             GetType(frmPuntoVentaDatosReceta).GetMethod("dgDoctores_CellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).
                                                                                 Invoke(r, {r.dgDoctores, New DataGridViewCellEventArgs(1, 0)})
                                                                             r.txtNumeroReceta.Text = receta
                                                                             r.btnGuardar.PerformClick()
                                                                         End Sub))
                Assert.Equal(1, venta.dgDetalle.Rows.Count)
                PuntoVentaTests.Modales(Sub() venta.btnGuardar.PerformClick(), PuntoVentaTests.Cobrando(Nothing))
            End Using
            Assert.Equal(idDoctor, CInt(pos.Leer("SELECT idDoctor FROM FacturasDetalleReceta WHERE NumeroReceta = @p0", receta)))
            Assert.Equal(2.0, CDbl(pos.Leer("SELECT Cantidad FROM FacturasDetalleReceta WHERE NumeroReceta = @p0", receta)))

            Dim reporte As frmReportMedicamentoReceta = jalviTo.My.MyProject.Forms.frmReportMedicamentoReceta
            reporte.Show()
            Application.DoEvents()
            Assert.Empty(PuntoVentaTests.Modales(Sub() reporte.btnBuscar.PerformClick(), PuntoVentaTests.Todos()))
            Dim fila As DataGridViewRow = reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("NumeroReceta").Value) = receta)
            Assert.Equal(cedula, CStr(fila.Cells("Cedula").Value))
            reporte.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WorkExpenseNeedsItsResponsibleAndIsSavedWithItsSupplier()
        ComoElPrograma(AddressOf WorkExpenseNeedsItsResponsibleAndIsSavedWithItsSupplierCuerpo)
    End Sub

    Private Sub WorkExpenseNeedsItsResponsibleAndIsSavedWithItsSupplierCuerpo()
        Dim n As String = CatalogosTests.Unico("")
        Dim empresa As New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))
        Dim cliente As Integer = NuevoCliente()
        Dim empleado As Integer = CInt(programa.Valor("INSERT INTO Empleados (idEmpresa, NombreEmpleado, Estatus) VALUES (@e, @n, 'A'); SELECT SCOPE_IDENTITY()", empresa, New SqlParameter("@n", "Residente " & n)))
        Dim idObra As Integer = CInt(programa.Valor("INSERT INTO Obras (idEmpresa, Descripcion, idCliente, Presupuesto, Estatus) VALUES (1, @d, @c, 50000, 'A'); SELECT SCOPE_IDENTITY()",
                                                    New SqlParameter("@d", "Obra " & n), New SqlParameter("@c", cliente)))
        Dim proveedor As Integer = CInt(programa.Valor("INSERT INTO Proveedor (idEmpresa, RFC, Nombre) VALUES (1, @r, @n); SELECT SCOPE_IDENTITY()", New SqlParameter("@r", "GAS" & n), New SqlParameter("@n", "Ferretería " & n)))
        Dim familia As Integer = CInt(programa.Valor("INSERT INTO TipoProducto (Descripcion, TipoProducto, idEmpresa) VALUES ('Fletes', 'Fletes', 1); SELECT SCOPE_IDENTITY()"))
        programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Precio, idTipoProducto, Estatus) VALUES (1, @i, 'Flete', 0, @f, 'A')", New SqlParameter("@i", "FLE" & n), New SqlParameter("@f", familia))
        Using gastos As New frmObrasRegistroGastos(CStr(idObra), CStr(cliente))
            gastos.Show()
            Application.DoEvents()
            gastos.txtIdentificador.Text = "FLE" & n
            FacturacionTests.Manejador(gastos, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)), gastos.txtIdentificador)
            gastos.txtImporte.Text = "1500"
            gastos.btnAgregar.PerformClick()
            PuntoVentaTests.Modales(Sub() FacturacionTests.Manejador(gastos, "dgDetalle_CellContentClick", New DataGridViewCellEventArgs(gastos.dgDetalle.Columns("clProveedor").Index, 0), gastos.dgDetalle),
                                    PuntoVentaTests.Con(Of frmObraProveedor)(Sub(p)
                                                                                 p.cbProveedor.SelectedValue = CStr(proveedor)
                                                                                 p.cbFormaPago.SelectedValue = "01"
                                                                                 p.txtNumeroDocumento.Text = "A-" & n
                                                                                 p.txtFechaDocumento.Text = "05/12/2026"
                                                                                 p.btnAceptar.PerformClick()
                                                                             End Sub))
            Assert.Equal({"Debe seleccionar el responsable."}, PuntoVentaTests.Modales(Sub() gastos.btnGuardar.PerformClick(), PuntoVentaTests.Todos()))
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM ObrasGasto WHERE idObra = @o", New SqlParameter("@o", idObra))))
            gastos.cbEmpleadoResponsable.SelectedValue = empleado
            Assert.Contains(PuntoVentaTests.Modales(Sub() gastos.btnGuardar.PerformClick(), PuntoVentaTests.Todos()), Function(t) t.StartsWith("Información guardada correctamente"))
        End Using
        Assert.Equal(1500.0, CDbl(programa.Valor("SELECT dbo.fnObraTotalPagado(@o)", New SqlParameter("@o", idObra))))
        Assert.Equal(proveedor, CInt(programa.Valor("SELECT D.idProveedor FROM ObrasGastoDetalle D JOIN ObrasGasto G ON G.idObraGasto = D.idObraGasto WHERE G.idObra = @o", New SqlParameter("@o", idObra))))
        Assert.Equal(48500.0, CDbl(programa.Valor("SELECT dbo.fnObraSaldo(@o)", New SqlParameter("@o", idObra))))
    End Sub

    <Fact>
    Public Sub TravelAllowanceIsProvedPerWorkUpToWhatWasGivenAndPrinted()
        ComoElPrograma(AddressOf TravelAllowanceIsProvedPerWorkUpToWhatWasGivenAndPrintedCuerpo)
    End Sub

    Private Sub TravelAllowanceIsProvedPerWorkUpToWhatWasGivenAndPrintedCuerpo()
        Dim n As String = CatalogosTests.Unico("")
        Dim empleado As Integer = CInt(programa.Valor("INSERT INTO Empleados (idEmpresa, NombreEmpleado, Estatus) VALUES (1, @n, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", "Chofer " & n)))
        Dim idObra As Integer = CInt(programa.Valor("INSERT INTO Obras (idEmpresa, Descripcion, idCliente, Estatus) VALUES (1, @d, @c, 'A'); SELECT SCOPE_IDENTITY()",
                                                    New SqlParameter("@d", "Obra " & n), New SqlParameter("@c", NuevoCliente())))
        Dim tipo As Integer = CInt(programa.Valor("INSERT INTO TipoViatico (TipoViatico) VALUES (@t); SELECT SCOPE_IDENTITY()", New SqlParameter("@t", "Casetas " & n)))
        Dim viaticos As frmViaticos = jalviTo.My.MyProject.Forms.frmViaticos
        viaticos.Show()
        Application.DoEvents()
        viaticos.cbEmpleado.SelectedValue = empleado
        viaticos.txtFolio.Text = n
        viaticos.txtFecha.Text = "01/12/2026"
        viaticos.txtPrecioImporteEntregado.Text = "1000"
        Assert.Empty(PuntoVentaTests.Modales(Sub() viaticos.btnGuardar.PerformClick(), PuntoVentaTests.Todos()))
        Dim idViatico As Integer = CInt(programa.Valor("SELECT idViatico FROM Viaticos WHERE Folio = @f", New SqlParameter("@f", n)))
        Elegir(viaticos.dgViaticos, "Folio", n)
        Dim comprobar = Function(importe As String) PuntoVentaTests.Modales(Sub() viaticos.btnComprobacion.PerformClick(),
            PuntoVentaTests.Todos(PuntoVentaTests.Con(Of frmViaticoComprobacion)(Sub(c)
                                                                                     c.cbObra.SelectedValue = idObra
                                                                                     c.cbTipoViatico.SelectedValue = tipo
                                                                                     c.txtNumeroDocumento.Text = "C-" & n
                                                                                     c.txtFechaComprobacion.Text = "02/12/2026"
                                                                                     c.txtPrecioImporte.Text = importe
                                                                                     c.btnGuardar.PerformClick()
                                                                                     c.btnCerrar.PerformClick()
                                                                                 End Sub)))
        Assert.Contains("La cantidad a comprobar es mayor al importe entregado.", comprobar("1200"))
        Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM ViaticoComprobacion WHERE idViatico = @v", New SqlParameter("@v", idViatico))))
        comprobar("800")
        Assert.Equal(800.0, CDbl(programa.Valor("SELECT dbo.fnViaticoComprobacionObra(@o)", New SqlParameter("@o", idObra))))
        Assert.Equal(800.0, Val(viaticos.txtImporteComprobado.Text.Replace("$", "").Replace(",", "")))
        ' The proof's amount is corrected within what was given: its old amount is not counted twice.
        Assert.DoesNotContain("La cantidad a comprobar es mayor al importe entregado.", PuntoVentaTests.Modales(Sub() viaticos.btnComprobacion.PerformClick(),
            PuntoVentaTests.Todos(PuntoVentaTests.Con(Of frmViaticoComprobacion)(Sub(c)
                                                                                     Elegir(c.dgViaticoComprobacion, "NumeroDocumento", "C-" & n)
                                                                                     c.txtPrecioImporte.Text = "900"
                                                                                     c.btnGuardar.PerformClick()
                                                                                     c.btnCerrar.PerformClick()
                                                                                 End Sub))))
        Assert.Equal(900.0, CDbl(programa.Valor("SELECT SUM(Importe) FROM ViaticoComprobacion WHERE idViatico = @v", New SqlParameter("@v", idViatico))))
        viaticos.Close()

        Using porObra As New frmObraViaticos(CStr(idObra), "Obra " & n)
            porObra.Show()
            Application.DoEvents()
            Dim impreso As New List(Of String)
            PuntoVentaTests.Modales(Sub() porObra.btnImprimir.PerformClick(), Function(f)
                                                                                   For Each v As CrystalDecisions.Windows.Forms.CrystalReportViewer In f.Controls.OfType(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)()
                                                                                       impreso.AddRange(v.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("NumeroDocumento").Value)))
                                                                                   Next
                                                                                   Return False
                                                                               End Function)
            Assert.Equal({"C-" & n}, impreso)
        End Using
    End Sub

    <Fact>
    Public Sub GlassSaleIsMarkedWithItsProcessColouredAndFilteredByIt()
        Using pos As New PuntoVentaTests(programa)
            Dim idTipoDocumento As Integer
            Dim codigo As String = pos.Sembrar(idTipoDocumento)
            Dim idFactura As Integer = pos.VenderTicket(idTipoDocumento, codigo, "1")
            Dim otra As Integer = pos.VenderTicket(idTipoDocumento, codigo, "1")
            Dim proceso As Integer = CInt(pos.Leer("INSERT INTO ProcesoTempladora (ClaveProcesoTempladora, Color) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", CatalogosTests.Unico("Templado "), Color.Orange.ToArgb()))
            Dim reporte As frmReporteVentasPeriodo = jalviTo.My.MyProject.Forms.frmReporteVentasPeriodo
            reporte.Show()
            Application.DoEvents()
            reporte.cbTipoDocumento.SelectedValue = idTipoDocumento
            reporte.btnBuscar.PerformClick()
            Dim fila As DataGridViewRow = reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("idFactura").Value) = idFactura)
            PuntoVentaTests.Modales(Sub() FacturacionTests.Manejador(reporte, "dgFacturas_CellContentClick", New DataGridViewCellEventArgs(1, fila.Index), reporte.dgFacturas),
                                    PuntoVentaTests.Con(Of frmEstatusProceso)(Sub(p)
                                                                                  p.cbProcesoTempladora.SelectedValue = proceso
                                                                                  p.btnAceptar.PerformClick()
                                                                              End Sub))
            Assert.Equal(proceso, CInt(pos.Leer("SELECT idProcesoTempladora FROM Facturas WHERE idFactura = @p0", idFactura)))
            Assert.Equal(Color.Orange.ToArgb(), fila.DefaultCellStyle.BackColor.ToArgb())
            reporte.cbProcesoTempladora.SelectedValue = proceso
            reporte.btnBuscar.PerformClick()
            Dim ids As List(Of Integer) = reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells("idFactura").Value)).ToList()
            Assert.Equal({idFactura}, ids)
            reporte.Close()
        End Using
    End Sub

    ''' <summary>A client of the signed-in company, with a name of its own.</summary>
    Private Function NuevoCliente() As Integer
        Dim nombre As String = CatalogosTests.Unico("Cliente ")
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("INSERT INTO Cliente (idEmpresa, Nombre) VALUES (@e, @n); SELECT SCOPE_IDENTITY()", cn)
                cmd.Parameters.AddWithValue("@e", CInt(DatosEmpresa.idEmpresa))
                cmd.Parameters.AddWithValue("@n", nombre)
                cn.Open()
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>Clicks the grid row whose column holds the value, as a user picks a row.</summary>
    Friend Shared Sub Elegir(ByVal grid As DataGridView, ByVal columna As String, ByVal valor As String)
        Dim fila As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(columna).Value) = valor)
        grid.CurrentCell = fila.Cells(columna)
        fila.Selected = True
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(grid, {New DataGridViewCellEventArgs(fila.Cells(columna).ColumnIndex, fila.Index)})
    End Sub

End Class
