Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' Area VEN driven through its forms: collections and advances, receivables and the collection mail,
''' the customer and agent logs, agents and their commissions and payments, banks, accounts and
''' transfers, order folios and payment operation types.
''' </summary>
<Collection("Programa")>
Public Class VentasTests
    Implements IDisposable

    Private ReadOnly programa As Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ''' <summary>The forms run under the culture frmPrincipal_Load sets: their dates go through it.</summary>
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
    Public Sub CollectionIsSavedUpToTheBalanceAndCanBeDeleted()
        Dim idFactura As Integer = NuevaFactura(NuevoCliente("Cobro"), 1000)
        Using frm As New frmCobros("Cliente", CStr(idFactura), "$1,000.00", False)
            frm.Show()
            Application.DoEvents()
            Assert.Equal("1000.00", frm.txtImporte.Text)
            frm.txtImporte.Text = "400"
            frm.txtNumeroDocumento.Text = "CH-1"
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal(400D, CDec(programa.Valor("SELECT SUM(Cantidad) FROM Cobros WHERE idFactura = @f", New SqlParameter("@f", idFactura))))
            Assert.Equal("600.00", frm.txtImporte.Text)

            frm.txtImporte.Text = "600.01"
            Assert.Equal({"Revise la cantidad. No puede ser mayor al saldo."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.txtImporte.Text = ""
            Assert.Equal({"Capture el importe del cobro."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal(1, Filas("Cobros", idFactura))

            frm.dgCobros.Rows(0).Selected = True
            frm.dgCobros.CurrentCell = frm.dgCobros.Rows(0).Cells("Fecha")
            Mensajes(Sub() frm.btnEliminar.PerformClick(), "Yes")
            Assert.Equal(0, Filas("Cobros", idFactura))
        End Using
    End Sub

    <Fact>
    Public Sub AdvanceOnAQuoteIsSavedAndAnUnsavedQuoteTakesNone()
        Dim idCotizacion As Integer = 900000 + New Random().Next(99999)
        Using frm As New frmAnticipos("Cliente", CStr(idCotizacion), "500")
            frm.Show()
            Application.DoEvents()
            frm.txtImporte.Text = "150.50"
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal(150.5D, CDec(programa.Valor("SELECT SUM(Cantidad) FROM Anticipos WHERE idCotizacion = @c", New SqlParameter("@c", idCotizacion))))
            Assert.Equal("349.50", frm.txtImporte.Text)
        End Using
        Dim nuevo As frmAnticipos = Nothing
        Assert.Equal({"Guarde la cotización antes de registrar sus anticipos."}, Mensajes(Sub()
                                                                                            nuevo = New frmAnticipos("Cliente", "0", "500")
                                                                                            nuevo.Show()
                                                                                        End Sub))
        Assert.False(nuevo.btnGuardar.Enabled)
        nuevo.Close()
    End Sub

    <Fact>
    Public Sub ReceivablesListTheBalanceAfterCollectionsAndPrint()
        Dim idCliente As Integer = NuevoCliente("PorCobrar")
        Dim idFactura As Integer = NuevaFactura(idCliente, 300)
        NuevaFactura(idCliente, 200)
        programa.Valor("INSERT INTO Cobros (idFactura, idNotaVenta, Fecha, Cantidad, idUsuario) VALUES (@f, 0, GETDATE(), 100, 1)", New SqlParameter("@f", idFactura))
        Using frm As New frmReporteFacturasPorCobrar(idCliente)
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Assert.Equal(2, frm.dgFacturas.Rows.Count)
            Assert.Equal(Format(400, "c"), frm.txtTotal.Text)

            Dim nombres As List(Of String) = ImpresoDesde(frm.btnImprimir, "Nombre")
            Assert.Equal(2, nombres.Count)
            Assert.All(nombres, Sub(n) Assert.StartsWith("PorCobrar", n))
        End Using
    End Sub

    <Fact>
    Public Sub CollectionMailArrivesWithTheInvoiceAndIsLogged()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "jalvito-correo-" & Guid.NewGuid().ToString("N"))
        Dim puerto As Integer = Programa.PuertoLibre()
        Dim dll As String = GetType(VentasTests).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().
            First(Function(a) a.Key = "SmtpStandIn").Value
        Using servidor As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {puerto} ""{carpeta}""") With {.UseShellExecute = False})
            Try
                Programa.EsperarPuerto(puerto, servidor)
                programa.Valor("DELETE FROM EmpresaMail WHERE idEmpresa = @e; INSERT INTO EmpresaMail (idEmpresa, DireccionCorreo, SMTPHost, SMTPPort, Usuario, Contrasena, HabilitarSSL, Mensaje) " &
                               "VALUES (@e, 'cobranza@empresa.example', '127.0.0.1', @p, 'u', 'c', 0, 'Estado de cuenta')",
                               New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@p", CStr(puerto)))
                fnDatosEmpresaMail(CInt(DatosEmpresa.idEmpresa))
                Dim xml As String = Path.Combine(carpeta, "A77.xml")
                File.WriteAllText(xml, "<cfdi/>")
                Dim idFactura As Integer = NuevaFactura(NuevoCliente("Correo"), 50)

                Dim frm As New frmEnviarMailCobranza(xml, "cliente@correo.example", CStr(idFactura))
                frm.Show()
                Application.DoEvents()
                frm.txtAsunto.Text = "Cobranza A77"
                Assert.Equal({"Correo enviado con exito."}, Mensajes(Sub() frm.btnEnviar.PerformClick()))

                Dim eml As String = File.ReadAllText(Directory.GetFiles(carpeta, "*.eml").Single())
                Assert.Contains("cliente@correo.example", eml)
                Assert.Contains("A77.xml", eml)
                Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM CobranzaBitacora WHERE idFactura = @f", New SqlParameter("@f", idFactura))))
            Finally
                servidor.Kill()
                servidor.WaitForExit()
                If Directory.Exists(carpeta) Then Directory.Delete(carpeta, True)
                programa.Valor("DELETE FROM EmpresaMail WHERE idEmpresa = @e", New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))
                fnDatosEmpresaMail(CInt(DatosEmpresa.idEmpresa))
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CustomerNoteIsLoggedReportedAndPrinted()
        Dim nombre As String = "Bitacora" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idCliente As Integer = NuevoCliente(nombre)
        Using frm As New frmClienteObservaciones(CStr(idCliente), nombre)
            frm.Show()
            Application.DoEvents()
            Assert.Equal({"Capture la observación."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.txtObservaciones.Text = "Llamar el lunes"
            frm.btnGuardar.PerformClick()
            Assert.Equal(1, frm.dgObservaciones.Rows.Count)
        End Using
        Assert.Equal("Llamar el lunes", programa.Valor("SELECT Observaciones FROM ClienteObservaciones WHERE idCliente = @c", New SqlParameter("@c", idCliente)))

        Using frm As New frmReporteBitacoraCliente
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Assert.Contains(nombre, Celdas(frm, "Nombre"))
            Assert.Contains(nombre, ImpresoDesde(frm.btnImprimir, "Nombre"))
        End Using
    End Sub

    <Fact>
    Public Sub OrderFolioOfAUserIsAddedThenMoved()
        Using frm As New frmSerieFolioPedidos
            frm.Show()
            Application.DoEvents()
            frm.cbUsuario.SelectedValue = idUsuario
            frm.txtFolio.Text = ""
            Assert.Equal({"Capture el último folio usado."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.txtFolio.Text = "41"
            frm.btnGuardar.PerformClick()
            frm.txtFolio.Text = "42"
            frm.btnGuardar.PerformClick()
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM SerieFolioPedido WHERE idUsuario = @u", New SqlParameter("@u", idUsuario))))
        Assert.Equal(42, CInt(programa.Valor("SELECT Folio FROM SerieFolioPedido WHERE idUsuario = @u", New SqlParameter("@u", idUsuario))))
    End Sub

    <Fact>
    Public Sub OperationTypeIsSavedOnceAndADuplicateIsRefused()
        Dim tipo As String = "Op" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using frm As New frmTipoOperacion
            frm.Show()
            Application.DoEvents()
            frm.txtTipoOperacion.Text = tipo
            Mensajes(Sub() frm.btnGuardar.PerformClick())
            frm.txtTipoOperacion.Text = tipo
            Assert.Contains("Tipo de operación existe.", Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM TipoOperacion WHERE TipoOperacion = @t", New SqlParameter("@t", tipo))))
    End Sub

    <Fact>
    Public Sub AgentCommissionOnAnInvoiceIsSavedWithinItsSubtotalAndPaid()
        Dim codigo As String = "C" & Guid.NewGuid().ToString("N").Substring(0, 6)
        programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@c, 'Vendedor', 5, @e, 'A')",
                       New SqlParameter("@c", codigo), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))
        Dim idTipo As Integer = CInt(programa.Valor("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante) VALUES ('FACTURA', 'ingreso'); DECLARE @t int = SCOPE_IDENTITY(); " &
                                                    "INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, Estatus) VALUES (@e, @t, 'COM', 'A'); SELECT @t", New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        Dim idFactura As Integer = NuevaFactura(NuevoCliente("Comision"), 1160)
        programa.Valor("UPDATE Facturas SET idTipoDocumento = @t, Serie = 'COM', Folio = @f, SubTotalConDescuento = 1000 WHERE idFactura = @f",
                       New SqlParameter("@t", idTipo), New SqlParameter("@f", idFactura))

        Using frm As New frmAsociarFacturaComisionista("", "", "")
            frm.Show()
            Application.DoEvents()
            Assert.Equal({"Seleccione la factura."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.cbTipoDocumento.SelectedValue = idTipo
            frm.txtSerie.Text = "COM"
            frm.txtFolio.Text = CStr(idFactura)
            frm.btnBuscarFactura.PerformClick()
            Assert.Equal({"Seleccione el comisionista."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.txtCodigoComisionista.Text = codigo
            Evento(frm.txtCodigoComisionista, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
            Assert.Equal(Format(50, "c"), frm.txtImporteComision.Text)

            frm.txtImporteComision.Text = "1000.01"
            Assert.Equal({"Las comisiones no pueden ser mayores al subtotal de la factura."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal(0, Filas("FacturaComisionista", idFactura))
            frm.txtPorcentajeComision.Text = "5"
            frm.txtMontoBase.Text = "1000"
            Assert.Equal({"Comisión guardada correctamente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Dim idFacturaComisionista As Integer = CInt(programa.Valor("SELECT idFacturaComisionista FROM FacturaComisionista WHERE idfactura = @f AND Nivel = '1'", New SqlParameter("@f", idFactura)))
        Assert.Equal(50D, CDec(programa.Valor("SELECT ImporteComision FROM FacturaComisionista WHERE idFacturaComisionista = @i", New SqlParameter("@i", idFacturaComisionista))))

        programa.Valor("INSERT INTO Bancos (Banco) VALUES ('Banco de pagos'); INSERT INTO TipoOperacion (TipoOperacion) VALUES (@t)", New SqlParameter("@t", "Pago" & codigo))
        Using frm As New frmPagosComisiones("Vendedor", CStr(idFacturaComisionista), Format(50, "c"))
            frm.Show()
            Application.DoEvents()
            frm.cbTipoOperacion.SelectedIndex = frm.cbTipoOperacion.FindStringExact("Pago" & codigo)
            frm.cbBanco.SelectedIndex = frm.cbBanco.FindStringExact("Banco de pagos")
            frm.txtNumeroDocumento.Text = "T-1"
            frm.txtImporte.Text = "50.01"
            Assert.Equal({"Revise la cantidad. No puede ser mayor al total de la comisión."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.txtImporte.Text = "30"
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal(Format(20, "c"), frm.txtSaldo.Text)
        End Using
        Assert.Equal(30D, CDec(programa.Valor("SELECT dbo.fnComisionesTotalPagado(@i)", New SqlParameter("@i", idFacturaComisionista))))
    End Sub

    <Fact>
    Public Sub InvoicesOfTheMonthAlreadyCommissionedAreLockedForTheAgentsSelection()
        Dim libre As Integer = NuevaFactura(NuevoCliente("Mensual"), 2900)
        Dim comisionada As Integer = NuevaFactura(NuevoCliente("Mensual"), 1160)
        programa.Valor("INSERT INTO FacturaComisionista (idfactura, idComisionista, ImporteComision, Estatus, Nivel) VALUES (@f, 0, 10, 'A', '1')", New SqlParameter("@f", comisionada))
        Using frm As New frmAsociarMultiplesFacturaComisionista
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Dim filas = frm.dgFacturas.Rows.Cast(Of DataGridViewRow)().ToDictionary(Function(r) CInt(r.Cells("idFactura").Value))
            Assert.True(filas(comisionada).Cells(0).ReadOnly)
            Assert.Equal(True, filas(comisionada).Cells("Comisionado").Value)
            Assert.False(filas(libre).Cells(0).ReadOnly)
            Assert.Equal(Format(2900, "c"), filas(libre).Cells("Total").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AgentIsCatalogedOnceAndItsLogIsKeptReportedAndPrinted()
        Dim codigo As String = "V" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim nombre As String = "Agente " & codigo
        programa.Valor("INSERT INTO Bancos (Banco) VALUES ('Banco de agentes')")
        Dim frm As frmComisionista = jalviTo.My.MyProject.Forms.frmComisionista
        Try
            frm.Show()
            Application.DoEvents()
            For vez As Integer = 1 To 2
                frm.txtCodigoComisionista.Text = codigo
                frm.txtNombre.Text = nombre
                frm.txtTelefonos.Text = "5550000"
                frm.txteMail.Text = "agente@correo.example"
                frm.txtPorcentaje.Text = "3"
                frm.cbUsuarios.SelectedValue = idUsuario
                frm.cbEstatus.SelectedValue = "A"
                frm.cbBanco.SelectedIndex = frm.cbBanco.FindStringExact("Banco de agentes")
                frm.cbLiderUDN.SelectedValue = "0"
                frm.cbTipoComisionista.SelectedIndex = 0
                Dim textos As List(Of String) = Mensajes(Sub() frm.btnGuardar.PerformClick())
                If vez = 2 Then Assert.Contains("Codigo de Comisionista ya existe.", textos)
            Next
            Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM Comisionista WHERE CodigoComisionista = @c", New SqlParameter("@c", codigo))))

            frm.btnLimpiar.PerformClick()
            frm.btnBuscar.PerformClick()
            Dim fila As Integer = frm.dgComisionistas.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("CodigoComisionista").Value) = codigo).Index
            frm.dgComisionistas.CurrentCell = frm.dgComisionistas.Rows(fila).Cells("Nombre")
            Evento(frm.dgComisionistas, "OnCellClick", New DataGridViewCellEventArgs(frm.dgComisionistas.Columns("Nombre").Index, fila))
            Modales(Sub() Evento(frm, "OnKeyDown", New KeyEventArgs(Keys.F5)), Function(f)
                                                                                    Dim notas As frmComisionistaObservaciones = TryCast(f, frmComisionistaObservaciones)
                                                                                    If notas Is Nothing Then Return False
                                                                                    notas.txtObservaciones.Text = "Visitar cartera"
                                                                                    notas.btnGuardar.PerformClick()
                                                                                    Return False
                                                                                End Function)
        Finally
            frm.Close()
        End Try
        Assert.Equal("Visitar cartera", programa.Valor("SELECT O.Observaciones FROM ComisionistaObservaciones O JOIN Comisionista C ON C.idComisionista = O.idComisionista WHERE C.CodigoComisionista = @c",
                                                       New SqlParameter("@c", codigo)))

        Using reporte As New frmReporteBitacoraComisionista
            Assert.Empty(Mensajes(Sub() reporte.Show()))
            Assert.Contains(nombre, Celdas(reporte, "Nombre"))
            Assert.Contains(nombre, ImpresoDesde(reporte.btnImprimir, "Nombre"))
        End Using
    End Sub

    <Fact>
    Public Sub BankAddedFromTheAccountsScreenTakesANewAccount()
        Dim banco As String = "ZZ Banco " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cuenta As String = CStr(New Random().Next(100000, 999999))
        Using frm As New frmCuentasBancos
            frm.Show()
            Application.DoEvents()
            Modales(Sub() frm.btnBanco.PerformClick(), Function(f)
                                                         Dim bancos As frmBancos = TryCast(f, frmBancos)
                                                         If bancos Is Nothing Then Return False
                                                         bancos.txtBanco.Text = banco
                                                         bancos.btnGuardar.PerformClick()
                                                         Return False
                                                     End Function)
            Assert.Equal(banco, frm.cbBanco.Text)
            frm.txtNumeroCuenta.Text = ""
            frm.txtFecha.Text = Format(Now, "dd/MM/yyyy")
            frm.cbEstatus.SelectedValue = "A"
            Assert.Contains("- NumeroCuenta no puede ser blanco", String.Join("", Mensajes(Sub() frm.btnGuardar.PerformClick())))
            frm.txtNumeroCuenta.Text = cuenta
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Assert.Equal(banco, programa.Valor("SELECT B.Banco FROM CuentasBancos C JOIN Bancos B ON B.idBanco = C.idBanco WHERE C.NumeroCuenta = @n", New SqlParameter("@n", cuenta)))
    End Sub

    <Fact>
    Public Sub CollectionsReportFindsTheDocumentNumberAndPrints()
        Dim nombre As String = "Cobrado" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim documento As String = "DEP-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim idFactura As Integer = NuevaFactura(NuevoCliente(nombre), 800)
        programa.Valor("INSERT INTO Cobros (idFactura, idNotaVenta, Fecha, Cantidad, NumeroDocumento, idUsuario, idFormaPago) VALUES (@f, 0, GETDATE(), 300, @d, @u, '03')",
                       New SqlParameter("@f", idFactura), New SqlParameter("@d", documento), New SqlParameter("@u", idUsuario))
        Using frm As New frmReporteCobros
            Assert.Empty(Mensajes(Sub() frm.Show()))
            frm.txtNumDoc.Text = documento
            Assert.Empty(Mensajes(Sub() frm.btnBuscar.PerformClick()))
            Assert.Equal({nombre}, Celdas(frm.dgCobros, "Nombre"))
            Assert.Equal({nombre}, ImpresoDesde(frm.btnImprimir, "Nombre"))
        End Using
    End Sub

    <Fact>
    Public Sub CommissionsGeneratedReportTotalsTheAgentAndPrints()
        Dim nombre As String = "Generada" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idComisionista As Integer = CInt(programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@n, @n, 10, @e, 'A'); SELECT SCOPE_IDENTITY()",
                                                           New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        For Each importe As Decimal In {12.5D, 7.25D}
            programa.Valor("INSERT INTO FacturaComisionista (idfactura, idComisionista, MontoOriginal, MontoBase, PorcentajeComision, ImporteComision, idUsuario, Fecha, Estatus, Nivel) " &
                           "VALUES (@f, @c, 100, 100, 10, @i, @u, GETDATE(), 'A', '1')",
                           New SqlParameter("@f", NuevaFactura(NuevoCliente(nombre), 116)), New SqlParameter("@c", idComisionista), New SqlParameter("@i", importe), New SqlParameter("@u", idUsuario))
        Next
        Using frm As New frmReporteComisionesGeneradas(idComisionista)
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Assert.Equal(2, frm.dgFacturas.Rows.Count)
            Assert.Equal(Format(19.75, "c"), frm.txtTotal.Text)
            Assert.Equal({nombre, nombre}, ImpresoDesde(frm.btnImprimir, "Comisionista"))
        End Using
    End Sub

    <Fact>
    Public Sub TransferBetweenAccountsIsLimitedToTheOriginBalance()
        Dim idBanco As Integer = CInt(programa.Valor("INSERT INTO Bancos (Banco) VALUES (@b); SELECT SCOPE_IDENTITY()", New SqlParameter("@b", "Banco " & Guid.NewGuid().ToString("N").Substring(0, 8))))
        Dim cuentas As New List(Of Integer)
        For Each saldo As Decimal In {500D, 0D}
            cuentas.Add(CInt(programa.Valor("INSERT INTO CuentasBancos (idEmpresa, idBanco, NumeroCuenta, Saldo, FechaApertura, Estatus) VALUES (@e, @b, @n, @s, @f, 'A'); SELECT SCOPE_IDENTITY()",
                                            New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@b", idBanco), New SqlParameter("@n", CStr(saldo)),
                                            New SqlParameter("@s", saldo), New SqlParameter("@f", Today.AddDays(-1)))))
        Next
        Using frm As New frmTransferenciasCuentasBanco
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Assert.Equal({"Selecciona la operación a realizar."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.cbOperacion.SelectedIndex = 3
            frm.cbCuentaOrigen.SelectedValue = cuentas(0)
            frm.cbCuentaDestino.SelectedValue = cuentas(1)
            frm.txtObservaciones.Text = "Traspaso"
            frm.txtImporte.Text = "500.01"
            Assert.Equal({"Revise la cantidad. No hay saldo suficiente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.txtImporte.Text = "200"
            Assert.Equal({"Cobros guardados correctamente"}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Assert.Equal(200D, CDec(programa.Valor("SELECT SUM(Retiro) FROM MovimientosCuentaBanco WHERE idCuentaBanco = @c", New SqlParameter("@c", cuentas(0)))))
        Assert.Equal(200D, CDec(programa.Valor("SELECT SUM(Deposito) FROM MovimientosCuentaBanco WHERE idCuentaBanco = @c", New SqlParameter("@c", cuentas(1)))))
    End Sub

    <Fact>
    Public Sub PaidCommissionsReportListsOnlyTheFullyPaidAndPrints()
        Dim nombre As String = "Pagada" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idComisionista As Integer = CInt(programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@n, @n, 10, @e, 'A'); SELECT SCOPE_IDENTITY()",
                                                           New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        For Each pagado As Decimal In {20D, 19.99D}
            programa.Valor("INSERT INTO FacturaComisionista (idfactura, idComisionista, MontoOriginal, MontoBase, PorcentajeComision, ImporteComision, idUsuario, Fecha, Estatus, Nivel) " &
                           "VALUES (@f, @c, 200, 200, 10, 20, @u, GETDATE(), 'A', '1'); " &
                           "INSERT INTO PagosComisiones (idFacturaComision, Cantidad, Fecha, idUsuario) VALUES (SCOPE_IDENTITY(), @p, GETDATE(), @u)",
                           New SqlParameter("@f", NuevaFactura(NuevoCliente(nombre), 232)), New SqlParameter("@c", idComisionista), New SqlParameter("@p", pagado), New SqlParameter("@u", idUsuario))
        Next
        Using frm As New frmReporteComisionesPagadas
            Assert.Empty(Mensajes(Sub() frm.Show()))
            frm.cbComisionista.SelectedValue = idComisionista
            Assert.Empty(Mensajes(Sub() frm.btnBuscar.PerformClick()))
            Assert.Equal({nombre}, Celdas(frm.dgFacturas, "Comisionista"))
            Assert.Equal({nombre}, ImpresoDesde(frm.btnImprimir, "Comisionista"))
        End Using
    End Sub

    ' ---- data and dialogs ----

    ''' <summary>Presses a report form's print button and returns a column of the report its print form shows.</summary>
    Private Shared Function ImpresoDesde(ByVal boton As Telerik.WinControls.UI.RadButton, ByVal columna As String) As List(Of String)
        Dim textos As New List(Of String)
        Modales(Sub() boton.PerformClick(), Function(f)
                                                textos.AddRange(Celdas(f, columna))
                                                Return False
                                            End Function)
        Return textos
    End Function

    ''' <summary>Raises a control's event as Windows does (its protected On... method).</summary>
    Private Shared Sub Evento(ByVal control As Control, ByVal metodo As String, ByVal args As EventArgs)
        control.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(control, {args})
    End Sub

    Private Function NuevoCliente(ByVal nombre As String) As Integer
        Return CInt(programa.Valor("INSERT INTO Cliente (Nombre, RFC, idEmpresa, Estatus, Localidad) VALUES (@n, 'XAXX010101000', @e, 'A', 'Centro'); SELECT SCOPE_IDENTITY()",
                                   New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
    End Function

    Private Function NuevaFactura(ByVal idCliente As Integer, ByVal total As Decimal) As Integer
        Return CInt(programa.Valor("INSERT INTO Facturas (Fecha, idTipoDocumento, Estatus, Folio, idCliente, idEmpresa, Serie, Total, idUsuario) VALUES (GETDATE(), 1, 'A', 1, @c, @e, 'A', @t, @u); " &
                                   "DECLARE @f int = SCOPE_IDENTITY(); INSERT INTO FacturasDetalle (idFactura, Cantidad, DescripcionProducto) VALUES (@f, 1, 'Servicio'); SELECT @f",
                                   New SqlParameter("@c", idCliente), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@t", total), New SqlParameter("@u", idUsuario)))
    End Function

    Private Function Filas(ByVal tabla As String, ByVal idFactura As Integer) As Integer
        Return CInt(programa.Valor("SELECT COUNT(*) FROM " & tabla & " WHERE idFactura = @f", New SqlParameter("@f", idFactura)))
    End Function

    ''' <summary>The texts of a grid column in a form (the report viewer's grid included).</summary>
    Private Shared Function Celdas(ByVal raiz As Control, ByVal columna As String) As List(Of String)
        Dim textos As New List(Of String)
        Dim g As DataGridView = TryCast(raiz, DataGridView)
        If g IsNot Nothing AndAlso g.Columns.Contains(columna) Then
            textos.AddRange(g.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(columna).Value)))
        End If
        For Each c As Control In raiz.Controls
            textos.AddRange(Celdas(c, columna))
        Next
        Return textos
    End Function

    ''' <summary>Runs an action and returns the texts of the message boxes it shows, answering each with the button given or its first one.</summary>
    Private Shared Function Mensajes(ByVal action As Action, Optional ByVal boton As String = Nothing) As List(Of String)
        Dim textos As New List(Of String)
        Modales(action, Function(f)
                            Dim campo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                            If campo Is Nothing Then Return False
                            textos.Add(CStr(campo.GetValue(f)))
                            Dim b As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(x) boton Is Nothing OrElse x.Text.Replace("&", "") = boton)
                            If b Is Nothing Then Return False
                            b.PerformClick()
                            Return True
                        End Function)
        Return textos
    End Function

    ''' <summary>Runs an action; each modal form it opens is handed to the inspector, then closed unless the inspector closed it.</summary>
    Private Shared Sub Modales(ByVal action As Action, ByVal inspector As Func(Of Form, Boolean))
        Dim antes As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim vistos As New HashSet(Of Form)
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not antes.Contains(f) AndAlso f.Modal AndAlso vistos.Add(f) Then
                                           If Not inspector(f) Then f.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
            t.Stop()
        End Using
    End Sub

End Class
