Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' Sales driven through their forms: collections and advances, receivables and the collection mail,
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
        Dim xml As String = Path.Combine(Path.GetTempPath(), "A77.xml")
        File.WriteAllText(xml, "<cfdi/>")
        Dim idFactura As Integer = NuevaFactura(NuevoCliente("Correo"), 50)
        Dim eml As String = Correo(Sub()
                                       ' A company with no message of its own gets the default text.
                                       arrEmpresaMail(7) = ""
                                       Using frm As New frmEnviarMailCobranza(xml, "cliente@correo.example", CStr(idFactura))
                                           frm.Show()
                                           Application.DoEvents()
                                           ' A lone CR in a TextBox overruns a buffer in Mono's libgdiplus, which later crashes the process.
                                           Assert.DoesNotMatch("\r(?!\n)", frm.txtMensaje.Text)
                                           frm.txtAsunto.Text = "Cobranza A77"
                                           Assert.Equal({"Correo enviado con exito."}, Mensajes(Sub() frm.btnEnviar.PerformClick()))
                                       End Using
                                   End Sub)
        Assert.Contains("cliente@correo.example", eml)
        Assert.Contains("A77.xml", eml)
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM CobranzaBitacora WHERE idFactura = @f", New SqlParameter("@f", idFactura))))
    End Sub

    <Fact>
    Public Sub CollectionMailThatCannotBeSentIsNotLogged()
        Dim idFactura As Integer = NuevaFactura(NuevoCliente("Sin correo"), 50)
        ' Nothing listens on this port, so the mail server cannot be reached.
        programa.Valor("DELETE FROM EmpresaMail WHERE idEmpresa = @e; INSERT INTO EmpresaMail (idEmpresa, DireccionCorreo, SMTPHost, SMTPPort, Usuario, Contrasena, HabilitarSSL, Mensaje) " &
                       "VALUES (@e, 'ventas@empresa.example', '127.0.0.1', @p, 'u', 'c', 0, 'Estado de cuenta')",
                       New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@p", CStr(Programa.PuertoLibre())))
        fnDatosEmpresaMail(CInt(DatosEmpresa.idEmpresa))
        Try
            Using frm As New frmEnviarMailCobranza("", "cliente@correo.example", CStr(idFactura))
                frm.Show()
                Application.DoEvents()
                Dim textos As List(Of String) = Mensajes(Sub() frm.btnEnviar.PerformClick())
                Assert.Single(textos)
                Assert.NotEqual("Correo enviado con exito.", textos(0))
            End Using
        Finally
            programa.Valor("DELETE FROM EmpresaMail WHERE idEmpresa = @e", New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))
            fnDatosEmpresaMail(CInt(DatosEmpresa.idEmpresa))
        End Try
        Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM CobranzaBitacora WHERE idFactura = @f", New SqlParameter("@f", idFactura))))
    End Sub

    <Fact>
    Public Sub CollectionNoteIsNotSavedAgainAfterItsEditIsRefused()
        Dim idFactura As Integer = NuevaFactura(NuevoCliente("Nota"), 50)
        Using frm As New frmCobranzaBitacora(CStr(idFactura))
            frm.Show()
            Application.DoEvents()
            frm.txtObservaciones.Text = "Promete pagar el viernes"
            Mensajes(Sub() frm.btnGuardar.PerformClick())
            frm.dgObservaciones.CurrentCell = frm.dgObservaciones.Rows(0).Cells("Observaciones")
            Evento(frm.dgObservaciones, "OnCellClick", New DataGridViewCellEventArgs(frm.dgObservaciones.Columns("Observaciones").Index, 0))
            Assert.Equal({"No es posible editar. Capture una nueva observación."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Mensajes(Sub() frm.btnGuardar.PerformClick())
        End Using
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM CobranzaBitacora WHERE idFactura = @f", New SqlParameter("@f", idFactura))))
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
    Public Sub CommissionBalanceCountsEveryPaymentOnceWhateverTheSearch()
        Dim tipo As String = "Pago" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim idFacturaComisionista As Integer = CInt(programa.Valor("INSERT INTO Bancos (Banco) VALUES (@t); INSERT INTO TipoOperacion (TipoOperacion) VALUES (@t); " &
                                                                   "INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@t, @t, 5, @e, 'A'); " &
                                                                   "INSERT INTO FacturaComisionista (idfactura, idComisionista, ImporteComision, idUsuario, Fecha, Estatus, Nivel) VALUES (@f, SCOPE_IDENTITY(), 50, @u, GETDATE(), 'A', '1'); SELECT SCOPE_IDENTITY()",
                                                                   New SqlParameter("@t", tipo), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@f", NuevaFactura(NuevoCliente("Pagos"), 116)), New SqlParameter("@u", idUsuario)))
        Using frm As New frmPagosComisiones("Vendedor", CStr(idFacturaComisionista), Format(50, "c"))
            frm.Show()
            Application.DoEvents()
            frm.cbTipoOperacion.SelectedIndex = frm.cbTipoOperacion.FindStringExact(tipo)
            frm.cbBanco.SelectedIndex = frm.cbBanco.FindStringExact(tipo)
            frm.txtNumeroDocumento.Text = "T-1"
            frm.txtImporte.Text = "30"
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            ' A search for another document lists no payment; the 30 paid still count.
            frm.txtNumeroDocumento.Text = "T-2"
            frm.btnBuscar.PerformClick()
            Assert.Equal(Format(20, "c"), frm.txtSaldo.Text)
            ' T-1 corrected from 30 to 40 stays within the 50 of the commission.
            frm.btnLimpiar.PerformClick()
            frm.btnBuscar.PerformClick()
            frm.dgPagosComisiones.CurrentCell = frm.dgPagosComisiones.Rows(0).Cells("Cantidad")
            Evento(frm.dgPagosComisiones, "OnCellClick", New DataGridViewCellEventArgs(frm.dgPagosComisiones.Columns("Cantidad").Index, 0))
            frm.txtImporte.Text = "40"
            Assert.Equal({"Información guardada correctamente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Assert.Equal(40D, CDec(programa.Valor("SELECT dbo.fnComisionesTotalPagado(@i)", New SqlParameter("@i", idFacturaComisionista))))
    End Sub

    <Fact>
    Public Sub CommissionPaymentFixedAfterARefusedSaveIsUpdatedNotAddedAgain()
        Dim tipo As String = "Pago" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim idFacturaComisionista As Integer = CInt(programa.Valor("INSERT INTO Bancos (Banco) VALUES (@t); INSERT INTO TipoOperacion (TipoOperacion) VALUES (@t); " &
                                                                   "INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@t, @t, 5, @e, 'A'); " &
                                                                   "INSERT INTO FacturaComisionista (idfactura, idComisionista, ImporteComision, idUsuario, Fecha, Estatus, Nivel) VALUES (@f, SCOPE_IDENTITY(), 50, @u, GETDATE(), 'A', '1'); SELECT SCOPE_IDENTITY()",
                                                                   New SqlParameter("@t", tipo), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@f", NuevaFactura(NuevoCliente("Pagos"), 116)), New SqlParameter("@u", idUsuario)))
        Using frm As New frmPagosComisiones("Vendedor", CStr(idFacturaComisionista), Format(50, "c"))
            frm.Show()
            frm.cbTipoOperacion.SelectedIndex = frm.cbTipoOperacion.FindStringExact(tipo)
            frm.cbBanco.SelectedIndex = frm.cbBanco.FindStringExact(tipo)
            frm.txtNumeroDocumento.Text = "T-1"
            frm.txtImporte.Text = "20"
            Mensajes(Sub() frm.btnGuardar.PerformClick())
            frm.dgPagosComisiones.CurrentCell = frm.dgPagosComisiones.Rows(0).Cells("Cantidad")
            Evento(frm.dgPagosComisiones, "OnCellClick", New DataGridViewCellEventArgs(frm.dgPagosComisiones.Columns("Cantidad").Index, 0))
            frm.txtNumeroDocumento.Text = ""
            Assert.Contains("no puede ser blanco", Assert.Single(Mensajes(Sub() frm.btnGuardar.PerformClick())))
            frm.txtNumeroDocumento.Text = "T-2"
            Mensajes(Sub() frm.btnGuardar.PerformClick())
            Assert.Equal({"T-2"}, Celdas(frm.dgPagosComisiones, "NumeroDocumento"))
        End Using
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
    Public Sub InvoicesTickedBeforeClearingAreNotCommissionedToTheNextAgent()
        Dim codigo As String = "M" & Guid.NewGuid().ToString("N").Substring(0, 6)
        programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@c, 'Vendedor', 5, @e, 'A')",
                       New SqlParameter("@c", codigo), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))
        Dim primera As Integer = NuevaFactura(NuevoCliente("Limpiar"), 1160)
        Dim segunda As Integer = NuevaFactura(NuevoCliente("Limpiar"), 2320)
        Using frm As New frmAsociarMultiplesFacturaComisionista
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Dim filas = frm.dgFacturas.Rows.Cast(Of DataGridViewRow)().ToDictionary(Function(r) CInt(r.Cells("idFactura").Value))
            filas(primera).Cells(0).Value = True
            frm.btnLimpiar.PerformClick()
            frm.txtCodigoComisionista.Text = codigo
            Evento(frm.txtCodigoComisionista, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
            filas(segunda).Cells(0).Value = True
            Mensajes(Sub() frm.btnGuardar.PerformClick(), "Yes")
        End Using
        Assert.Equal(0, Filas("FacturaComisionista", primera))
        Assert.Equal(1, Filas("FacturaComisionista", segunda))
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
            Dim fila As Integer = frm.dgComisionistas.Rows.Cast(Of DataGridViewRow)().First(Function(r) codigo.Equals(r.Cells("CodigoComisionista").Value)).Index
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
    Public Sub AgentNameWithAnApostropheIsStoredAsTyped()
        Dim codigo As String = "V" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim nombre As String = "Agente D'Angelo " & codigo
        programa.Valor("INSERT INTO Bancos (Banco) VALUES (@b)", New SqlParameter("@b", "Banco " & codigo))
        Dim frm As frmComisionista = jalviTo.My.MyProject.Forms.frmComisionista
        Try
            frm.Show()
            Application.DoEvents()
            frm.txtCodigoComisionista.Text = codigo
            frm.txtNombre.Text = nombre
            frm.txtTelefonos.Text = "5550000"
            frm.txteMail.Text = "agente@correo.example"
            frm.txtPorcentaje.Text = "3"
            frm.cbUsuarios.SelectedValue = idUsuario
            frm.cbEstatus.SelectedValue = "A"
            frm.cbBanco.SelectedIndex = frm.cbBanco.FindStringExact("Banco " & codigo)
            frm.cbLiderUDN.SelectedValue = "0"
            frm.cbTipoComisionista.SelectedIndex = 0
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
        Finally
            frm.Close()
        End Try
        Assert.Equal(nombre, programa.Valor("SELECT Nombre FROM Comisionista WHERE CodigoComisionista = @c", New SqlParameter("@c", codigo)))
    End Sub

    <Fact>
    Public Sub AgentDocumentNeedsADescriptionAndIsListed()
        Dim nombre As String = "Docs" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idComisionista As Integer = CInt(programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@n, @n, 1, @e, 'A'); SELECT SCOPE_IDENTITY()",
                                                           New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        Dim idTipo As Integer = CInt(programa.Valor("INSERT INTO ObraTipoDocumento (ObraTipoDocumento) VALUES (@n); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", nombre)))
        Dim textos As New List(Of String)
        Dim frm As frmComisionista = jalviTo.My.MyProject.Forms.frmComisionista
        Try
            frm.Show()
            frm.btnBuscar.PerformClick()
            Dim fila As Integer = frm.dgComisionistas.Rows.Cast(Of DataGridViewRow)().First(Function(r) nombre.Equals(r.Cells("CodigoComisionista").Value)).Index
            Modales(Sub() Evento(frm.dgComisionistas, "OnCellContentClick", New DataGridViewCellEventArgs(frm.dgComisionistas.Columns("clDocumentos").Index, fila)),
                    Function(f)
                        Dim documentos As frmComisionistaDocumentos = TryCast(f, frmComisionistaDocumentos)
                        If documentos Is Nothing Then Return False
                        documentos.cbComisionistaTipoDocumento.SelectedValue = idTipo
                        documentos.cbRevisado.SelectedValue = "1"
                        textos.AddRange(Mensajes(Sub() documentos.btnGuardar.PerformClick()))
                        documentos.txtDescripcion.Text = "Contrato firmado"
                        textos.AddRange(Mensajes(Sub() documentos.btnGuardar.PerformClick()))
                        textos.AddRange(Celdas(documentos.dgComisionistaDocumento, "Descripcion"))
                        Return False
                    End Function)
        Finally
            frm.Close()
        End Try
        Assert.Contains("Descripcion no puede ser blanco", String.Join("|", textos))
        Assert.Contains("Contrato firmado", textos)
        Assert.Equal(idTipo, CInt(programa.Valor("SELECT idComisionistaTipoDocumento FROM ComisionistaDocumentos WHERE idComisionista = @c", New SqlParameter("@c", idComisionista))))
    End Sub

    <Fact>
    Public Sub AgentGoalShowsTheMonthsCommissionsAgainstTheGoal()
        Dim nombre As String = "Meta" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idComisionista As Integer = CInt(programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus, Meta, PorcientoPagoComisiones) VALUES (@n, @n, 1, @e, 'A', 100, 80); SELECT SCOPE_IDENTITY()",
                                                           New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        programa.Valor("INSERT INTO FacturaComisionista (idfactura, idComisionista, ImporteComision, idUsuario, Fecha, Estatus, Nivel) VALUES (@f, @c, 90, @u, GETDATE(), 'A', '1')",
                       New SqlParameter("@f", NuevaFactura(NuevoCliente(nombre), 116)), New SqlParameter("@c", idComisionista), New SqlParameter("@u", idUsuario))
        Dim textos As New List(Of String)
        Dim frm As frmComisionista = jalviTo.My.MyProject.Forms.frmComisionista
        Try
            frm.Show()
            Assert.Equal({"Seleccione vendedor"}, Mensajes(Sub() Evento(frm.txtPrecioMeta, "OnDoubleClick", EventArgs.Empty)))
            frm.btnBuscar.PerformClick()
            Dim fila As Integer = frm.dgComisionistas.Rows.Cast(Of DataGridViewRow)().First(Function(r) nombre.Equals(r.Cells("CodigoComisionista").Value)).Index
            frm.dgComisionistas.CurrentCell = frm.dgComisionistas.Rows(fila).Cells("Nombre")
            Evento(frm.dgComisionistas, "OnCellClick", New DataGridViewCellEventArgs(frm.dgComisionistas.Columns("Nombre").Index, fila))
            Modales(Sub() Evento(frm.txtPrecioMeta, "OnDoubleClick", EventArgs.Empty), Function(f)
                                                                                          Dim meta As frmComisionistaMeta = TryCast(f, frmComisionistaMeta)
                                                                                          If meta Is Nothing Then Return False
                                                                                          textos.AddRange({meta.lblAcumulado.Text, meta.lblMensaje.Text})
                                                                                          Return False
                                                                                      End Function)
        Finally
            frm.Close()
        End Try
        Assert.Equal({Format(90, "c"), "META NO ALCANZADA PERO SUPERA EL 80%"}, textos)
    End Sub

    <Fact>
    Public Sub AgentTypeAddedFromTheAgentScreenIsOfferedAndADuplicateRefused()
        Dim tipo As String = "Tipo" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim textos As New List(Of String)
        Dim frm As frmComisionista = jalviTo.My.MyProject.Forms.frmComisionista
        Try
            frm.Show()
            Modales(Sub() frm.btnTipoComisionista.PerformClick(), Function(f)
                                                                     Dim tipos As frmTipoComisionista = TryCast(f, frmTipoComisionista)
                                                                     If tipos Is Nothing Then Return False
                                                                     For vez As Integer = 1 To 2
                                                                         tipos.txtTipoComisionista.Text = tipo
                                                                         textos.AddRange(Mensajes(Sub() tipos.btnGuardar.PerformClick()))
                                                                     Next
                                                                     Mensajes(Sub() tipos.btnCerrar.PerformClick(), "Yes")
                                                                     Return True
                                                                 End Function)
            Assert.Contains("Tipo de producto existe.", textos)
            Assert.Equal(tipo, frm.cbTipoComisionista.Text)
        Finally
            frm.Close()
        End Try
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM TipoComisionista WHERE TipoComisionista = @t", New SqlParameter("@t", tipo))))
    End Sub

    <Fact>
    Public Sub ChannelAddedFromTheClientScreenIsOfferedKeepingTheChoiceAndADuplicateRefused()
        Dim elegido As String = CatalogosTests.Unico("Canal ")
        Dim canal As String = CatalogosTests.Unico("Canal ")
        Dim idElegido As Integer = CInt(programa.Valor("INSERT INTO Canal (Canal) VALUES (@c); SELECT CAST(SCOPE_IDENTITY() AS int)", New SqlParameter("@c", elegido)))
        Dim textos As New List(Of String)
        Using frm As New frmClientes
            frm.Show()
            Application.DoEvents()
            frm.cbCanal.SelectedValue = idElegido
            Modales(Sub() frm.btnCanal.PerformClick(), Function(f)
                                                           Dim canales As frmCanal = TryCast(f, frmCanal)
                                                           If canales Is Nothing Then Return False
                                                           For vez As Integer = 1 To 2
                                                               canales.txtCanal.Text = canal
                                                               textos.AddRange(Mensajes(Sub() canales.btnGuardar.PerformClick()))
                                                           Next
                                                           Mensajes(Sub() canales.btnCerrar.PerformClick(), "Yes")
                                                           Return True
                                                       End Function)
            Assert.Equal({"Canal publicitario existe."}, textos)
            Assert.Equal(elegido, frm.cbCanal.Text)
            Assert.Contains(canal, CType(frm.cbCanal.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Canal"))))
        End Using
    End Sub

    <Fact>
    Public Sub ClientSavedAfterClearingHasNoPlaceholderAsItsCountry()
        Dim rfc As String = CatalogosTests.Unico("P").PadRight(12, "A"c).Substring(0, 12)
        programa.Valor("INSERT INTO Paises (ClavePais, Pais) VALUES (@c, 'País ' + @c)", New SqlParameter("@c", rfc.Substring(0, 6)))
        Using clientes As New frmClientes
            clientes.Show()
            Application.DoEvents()
            ' The country of the client before is cleared for the new one.
            clientes.cbPais.SelectedValue = rfc.Substring(0, 6)
            clientes.btnLimpiar.PerformClick()
            clientes.txtNombre.Text = "Cliente " & rfc
            clientes.txtRFC.Text = rfc
            Assert.Contains("Cliente guardado correctamente.", Mensajes(Sub() clientes.btnGuardar.PerformClick()))
            Assert.Equal("", programa.Valor("SELECT ISNULL(Pais,'') FROM Cliente WHERE RFC = @r", New SqlParameter("@r", rfc)))
            ' A country picked and saved, then put back on the placeholder, is saved as none.
            clientes.cbPais.SelectedValue = rfc.Substring(0, 6)
            Assert.Contains("Cliente guardado correctamente.", Mensajes(Sub() clientes.btnGuardar.PerformClick()))
            clientes.cbPais.SelectedIndex = 0
            Assert.Contains("Cliente guardado correctamente.", Mensajes(Sub() clientes.btnGuardar.PerformClick()))
        End Using
        Assert.Equal("", programa.Valor("SELECT ISNULL(Pais,'') + ISNULL(ClavePais,'') FROM Cliente WHERE RFC = @r", New SqlParameter("@r", rfc)))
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
    Public Sub AgentsCommissionsReportFromTheCatalogTotalsAndPrints()
        Dim nombre As String = "Generada" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idComisionista As Integer = CInt(programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@n, @n, 10, @e, 'A'); SELECT SCOPE_IDENTITY()",
                                                           New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        For Each importe As Decimal In {12.5D, 7.25D}
            programa.Valor("INSERT INTO FacturaComisionista (idfactura, idComisionista, MontoOriginal, MontoBase, PorcentajeComision, ImporteComision, idUsuario, Fecha, Estatus, Nivel) " &
                           "VALUES (@f, @c, 100, 100, 10, @i, @u, GETDATE(), 'A', '1')",
                           New SqlParameter("@f", NuevaFactura(NuevoCliente(nombre), 116)), New SqlParameter("@c", idComisionista), New SqlParameter("@i", importe), New SqlParameter("@u", idUsuario))
        Next
        Dim catalogo As frmComisionista = jalviTo.My.MyProject.Forms.frmComisionista
        Dim reporte As frmComisionistaReporte = Nothing
        Try
            catalogo.Show()
            catalogo.btnBuscar.PerformClick()
            Dim fila As Integer = catalogo.dgComisionistas.Rows.Cast(Of DataGridViewRow)().First(Function(r) nombre.Equals(r.Cells("CodigoComisionista").Value)).Index
            Modales(Sub() Evento(catalogo.dgComisionistas, "OnCellContentClick", New DataGridViewCellEventArgs(catalogo.dgComisionistas.Columns("clReporte").Index, fila)),
                    Function(f)
                        reporte = TryCast(f, frmComisionistaReporte)
                        If reporte Is Nothing Then Return False
                        Assert.Equal(2, reporte.dgFacturas.Rows.Count)
                        Assert.Equal(Format(19.75, "c"), reporte.txtTotal.Text)
                        Assert.Equal({nombre, nombre}, ImpresoDesde(reporte.btnImprimir, "Comisionista"))
                        Return False
                    End Function)
        Finally
            catalogo.Close()
        End Try
        Assert.Equal("Comisiones de " & nombre, reporte.Text)
    End Sub

    <Fact>
    Public Sub TransferBetweenAccountsIsLimitedToTheOriginBalanceAndPrinted()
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
            ' A transfer dated before the origin account was opened is refused as well.
            Dim apertura = Sub(f As Date) programa.Valor("UPDATE CuentasBancos SET FechaApertura = @f WHERE idCuentaBanco = @c", New SqlParameter("@f", f), New SqlParameter("@c", cuentas(0)))
            apertura(Today.AddDays(1))
            Assert.Equal({"El movimiento es anterior a la creacion de la cuenta."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            apertura(Today.AddDays(-1))
            Assert.Equal({"Cobros guardados correctamente"}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Assert.Equal(200D, CDec(programa.Valor("SELECT SUM(Retiro) FROM MovimientosCuentaBanco WHERE idCuentaBanco = @c", New SqlParameter("@c", cuentas(0)))))
        Assert.Equal(200D, CDec(programa.Valor("SELECT SUM(Deposito) FROM MovimientosCuentaBanco WHERE idCuentaBanco = @c", New SqlParameter("@c", cuentas(1)))))

        ' The origin account's movements print with the balance left.
        Using impresion As New frmImprimirMovimientosCuentaBancos
            impresion.Show()
            Application.DoEvents()
            impresion.cbBanco.SelectedValue = idBanco
            Evento(impresion.cbBanco, "OnLeave", EventArgs.Empty)
            impresion.cbCuentaBanco.SelectedValue = cuentas(0)
            Assert.Empty(Mensajes(Sub() impresion.btnImprimir.PerformClick()))
            Assert.Equal({"Traspaso|300"}, Celdas(impresion, "Observaciones").Zip(Celdas(impresion, "Saldo"), Function(o, v) o & "|" & Val(v)))
        End Using
    End Sub

    <Fact>
    Public Sub DepositsAndWithdrawalsMoveTheBalanceATransferMayTake()
        Dim idBanco As Integer = CInt(programa.Valor("INSERT INTO Bancos (Banco) VALUES (@b); SELECT SCOPE_IDENTITY()", New SqlParameter("@b", "Banco " & Guid.NewGuid().ToString("N").Substring(0, 8))))
        Dim cuentas As New List(Of Integer)
        For Each numero As String In {"ORIGEN", "DESTINO"}
            cuentas.Add(CInt(programa.Valor("INSERT INTO CuentasBancos (idEmpresa, idBanco, NumeroCuenta, FechaApertura, Estatus) VALUES (@e, @b, @n, @f, 'A'); SELECT SCOPE_IDENTITY()",
                                            New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@b", idBanco), New SqlParameter("@n", numero), New SqlParameter("@f", Today.AddDays(-1)))))
        Next
        Using frm As New frmTransferenciasCuentasBanco
            frm.Show()
            Application.DoEvents()
            For Each movimiento As String() In {New String() {"1", "5000"}, New String() {"2", "1200"}, New String() {"3", "1000"}}
                frm.cbOperacion.SelectedIndex = CInt(movimiento(0))
                frm.cbCuentaOrigen.SelectedValue = cuentas(0)
                frm.cbCuentaDestino.SelectedValue = If(movimiento(0) = "3", cuentas(1), cuentas(0))
                frm.txtObservaciones.Text = "Movimiento " & movimiento(0)
                frm.txtImporte.Text = movimiento(1)
                Assert.Equal({"Cobros guardados correctamente"}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Next
        End Using
        Using catalogo As New frmCuentasBancos
            catalogo.Show()
            Application.DoEvents()
            Dim saldos = catalogo.dgCuentasBancos.Rows.Cast(Of DataGridViewRow)().Where(Function(r) cuentas.Contains(CInt(r.Cells("idCuentaBanco").Value)))
            Assert.Equal({2800D, 1000D}, saldos.OrderBy(Function(r) CInt(r.Cells("idCuentaBanco").Value)).Select(Function(r) CDec(r.Cells("Saldo").Value)))
        End Using
    End Sub

    <Fact>
    Public Sub ChequeInTransitIsMarkedCashedAndLeavesTheList()
        Dim idBanco As Integer = CInt(programa.Valor("INSERT INTO Bancos (Banco) VALUES (@b); SELECT SCOPE_IDENTITY()", New SqlParameter("@b", "Banco " & Guid.NewGuid().ToString("N").Substring(0, 8))))
        Dim idCuenta As Integer = CInt(programa.Valor("INSERT INTO CuentasBancos (idEmpresa, idBanco, NumeroCuenta, Saldo, FechaApertura, Estatus) VALUES (@e, @b, 'CH', 0, GETDATE(), 'A'); SELECT SCOPE_IDENTITY()",
                                                     New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@b", idBanco)))
        Dim idCheque As Integer = CInt(programa.Valor("INSERT INTO ChequesTransito (idCuentaBanco, NumeroCheque, Importe, Fecha, Cobrado, NombreBeneficiario, RFCBeneficiario) VALUES (@c, '1001', 250, GETDATE(), 0, 'Proveedor', 'XAXX010101000'); SELECT SCOPE_IDENTITY()",
                                                      New SqlParameter("@c", idCuenta)))
        Using frm As New frmChequesTransito
            Assert.Empty(Mensajes(Sub() frm.Show()))
            frm.cbBanco.SelectedValue = idBanco
            Evento(frm.cbBanco, "OnLeave", EventArgs.Empty)
            frm.cbCuentaBanco.SelectedValue = idCuenta
            frm.btnBuscar.PerformClick()
            Assert.Equal({"1001"}, Celdas(frm.dgChequesTransito, "NumeroCheque"))
            frm.dgChequesTransito.CurrentCell = frm.dgChequesTransito.Rows(0).Cells("NumeroCheque")
            Evento(frm.dgChequesTransito, "OnCellClick", New DataGridViewCellEventArgs(frm.dgChequesTransito.Columns("NumeroCheque").Index, 0))
            frm.txtFechaCobro.Text = Format(Today, "dd/MM/yyyy")
            ' A save refused for a missing beneficiary keeps the edit: once typed, the next save stores it.
            frm.txtNombreBeneficiario.Text = ""
            Assert.NotEmpty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.txtNombreBeneficiario.Text = "Proveedor Uno"
            Mensajes(Sub() frm.btnGuardar.PerformClick())
            frm.btnBuscar.PerformClick()
            Assert.Empty(Celdas(frm.dgChequesTransito, "NumeroCheque"))
        End Using
        Assert.Equal("Proveedor Uno", CStr(programa.Valor("SELECT NombreBeneficiario FROM ChequesTransito WHERE idChequeTransito = @c", New SqlParameter("@c", idCheque))))
        Assert.Equal(1, CInt(programa.Valor("SELECT Cobrado FROM ChequesTransito WHERE idChequeTransito = @c", New SqlParameter("@c", idCheque))))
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

    <Fact>
    Public Sub QuoteIsSavedFoundPrintedMailedAndCopied()
        Dim nombre As String = "Cotiza" & Guid.NewGuid().ToString("N").Substring(0, 8)
        programa.Valor("UPDATE Cliente SET email = 'compras@cliente.example' WHERE idCliente = @c", New SqlParameter("@c", NuevoCliente(nombre)))
        Dim producto As String = NuevoProducto()
        Dim frm As frmCotizaciones = jalviTo.My.MyProject.Forms.frmCotizaciones
        Try
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Assert.Equal({"Información incompleta en los datos de la Cotización."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Elegir(frm.txtCodigoCliente, nombre, frm.dgClientes)
            Assert.Equal(nombre, frm.txtNombreCliente.Text)
            ' A quantity added before any product is looked up is refused, not a crash.
            frm.txtCantidad.Text = "2"
            Assert.Equal({"Información incompleta en los datos del producto."}, Mensajes(Sub() frm.btnAgregar.PerformClick()))
            Elegir(frm.txtIdentificador, producto, frm.dgProductos)
            frm.txtCantidad.Text = "2"
            frm.btnAgregar.PerformClick()
            Assert.Equal(Format(232, "c"), frm.txtTotal.Text)
            Assert.Equal({"Cotización guardado correctamente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Dim idCotizacion As Integer = CInt(frm.txtidCotizacion.Text)
            Assert.Equal(232D, CDec(programa.Valor("SELECT Total FROM Cotizaciones WHERE idCotizacion = @c", New SqlParameter("@c", idCotizacion))))
            Assert.Equal(2D, CDec(programa.Valor("SELECT Cantidad FROM CotizacionesDetalle WHERE idCotizacion = @c", New SqlParameter("@c", idCotizacion))))

            frm.btnLimpiar.PerformClick()
            Buscar(frm.btnBuscar, nombre)
            Assert.Equal(CStr(idCotizacion), frm.txtidCotizacion.Text)
            Assert.Equal("NO Facturada", frm.lblFacturado.Text)
            Assert.Equal(1, frm.dgDetalle.Rows.Count)
            Assert.Equal(Format(232, "c"), frm.txtTotal.Text)
            frm.txtObservaciones.Text = "Entrega en obra"
            Assert.Equal({"Cotización guardado correctamente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal("Entrega en obra", programa.Valor("SELECT Observaciones FROM Cotizaciones WHERE idCotizacion = @c", New SqlParameter("@c", idCotizacion)))
            Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM CotizacionesDetalle WHERE idCotizacion = @c", New SqlParameter("@c", idCotizacion))))

            Dim pdf As String = frm.txtRutaPDF.Text
            Assert.Contains(nombre, ImpresoDesde(frm.btnImprimir, "NombreCliente"))
            Assert.True(File.Exists(pdf))
            Dim eml As String = Enviado(frm.btnMail, Nothing)
            Assert.Contains("compras@cliente.example", eml)
            Assert.Contains(Path.GetFileName(pdf), eml)

            programa.Valor("UPDATE Cotizaciones SET idFactura = @c WHERE idCotizacion = @c", New SqlParameter("@c", idCotizacion))
            frm.btnLimpiar.PerformClick()
            Buscar(frm.btnBuscar, nombre)
            Assert.Equal({"Cotización  ya está facturada."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))

            ' Ctrl+F copies a quote, found by its number, into a new one; a quote stored without a note too.
            programa.Valor("UPDATE Cotizaciones SET Observaciones = NULL WHERE idCotizacion = @c", New SqlParameter("@c", idCotizacion))
            Dim numero As String = frm.txtNumeroCotizacion.Text
            Modales(Sub() Evento(frm, "OnKeyUp", New KeyEventArgs(Keys.Control Or Keys.F)), Function(f)
                                                                                                Dim copia As frmPreCargarCotizacion = TryCast(f, frmPreCargarCotizacion)
                                                                                                If copia Is Nothing Then Return False
                                                                                                copia.txtFolioCotizacion.Text = numero
                                                                                                Return Mensajes(Sub() copia.btnAceptar.PerformClick()).Count = 0
                                                                                            End Function)
            Assert.Equal({"", nombre, "1"}, {frm.txtidCotizacion.Text, frm.txtNombreCliente.Text, CStr(frm.dgDetalle.Rows.Count)})
            Assert.Equal({"Cotización guardado correctamente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal(232D, CDec(programa.Valor("SELECT Total FROM Cotizaciones WHERE idCotizacion = @c", New SqlParameter("@c", CInt(frm.txtidCotizacion.Text)))))
        Finally
            Mensajes(Sub() frm.Close(), "No")
        End Try
    End Sub

    <Fact>
    Public Sub CustomerOrderNeedsACustomerIsNumberedFoundPrintedCancelledAndCopied()
        Dim nombre As String = "Pedido" & Guid.NewGuid().ToString("N").Substring(0, 8)
        NuevoCliente(nombre)
        Dim producto As String = NuevoProducto()
        Dim siguiente As Integer = CInt(programa.Valor("SELECT ISNULL(MAX(NumeroPedidoCliente),0) + 1 FROM PedidosCliente WHERE idEmpresa = @e", New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        Dim frm As frmPedidosCliente = jalviTo.My.MyProject.Forms.frmPedidosCliente
        Try
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Assert.Equal({"Debe seleccionar un Pedido."}, Mensajes(Sub() frm.btnEliminar.PerformClick()))
            Elegir(frm.txtIdentificador, producto, frm.dgProductos)
            frm.txtCantidad.Text = "3"
            frm.btnAgregar.PerformClick()
            Assert.Equal(Format(348, "c"), frm.txtTotal.Text)
            Assert.Equal({"Información incompleta en los datos del Pedido."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Elegir(frm.txtCodigoCliente, nombre, frm.dgClientes)
            Assert.Equal({"Pedido guardado correctamente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal(CStr(siguiente), frm.txtNumeroPedidoCliente.Text)
            Dim idPedido As Integer = CInt(frm.txtidPedidoCliente.Text)
            Assert.Equal(3D, CDec(programa.Valor("SELECT Cantidad FROM PedidosClienteDetalle WHERE idPedidoCliente = @p", New SqlParameter("@p", idPedido))))
            Assert.Equal(48D, CDec(programa.Valor("SELECT ImporteIVA FROM PedidosCliente WHERE idPedidoCliente = @p", New SqlParameter("@p", idPedido))))

            frm.btnLimpiar.PerformClick()
            Buscar(frm.btnBuscar, nombre)
            Assert.Equal(CStr(idPedido), frm.txtidPedidoCliente.Text)
            Assert.Equal(1, frm.dgDetalle.Rows.Count)
            Assert.Equal(Format(348, "c"), frm.txtTotal.Text)
            Assert.Contains(nombre, ImpresoDesde(frm.btnImprimir, "ClienteNombre"))
            Assert.True(File.Exists(frm.txtRutaPDF.Text))
            Dim eml As String = Enviado(frm.btnMail, "pedidos@cliente.example")
            Assert.Contains("pedidos@cliente.example", eml)
            Assert.Contains(Path.GetFileName(frm.txtRutaPDF.Text), eml)

            Mensajes(Sub() frm.btnEliminar.PerformClick(), "Yes")
            Assert.Equal("C", programa.Valor("SELECT Estatus FROM PedidosCliente WHERE idPedidoCliente = @p", New SqlParameter("@p", idPedido)))
            frm.btnLimpiar.PerformClick()
            Buscar(frm.btnBuscar, nombre)
            Assert.False(frm.btnGuardar.Enabled)

            ' Ctrl+F copies an order, found by its number, into a new one.
            Dim textos As New List(Of String)
            Modales(Sub() Evento(frm, "OnKeyUp", New KeyEventArgs(Keys.Control Or Keys.F)), Function(f)
                                                                                                Dim copia As frmPreCargarPedidoCliente = TryCast(f, frmPreCargarPedidoCliente)
                                                                                                If copia Is Nothing Then Return False
                                                                                                copia.txtFolioPedido.Text = "999999999"
                                                                                                textos = Mensajes(Sub() copia.btnAceptar.PerformClick())
                                                                                                copia.txtFolioPedido.Text = CStr(siguiente)
                                                                                                copia.btnAceptar.PerformClick()
                                                                                                Return True
                                                                                            End Function)
            Assert.Equal({"Pedido no existe."}, textos)
            Assert.Equal({"", nombre, 1}, {frm.txtidPedidoCliente.Text, frm.txtNombreCliente.Text, CObj(frm.dgDetalle.Rows.Count)})
            Assert.Equal({"Pedido guardado correctamente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal(CStr(siguiente + 1), frm.txtNumeroPedidoCliente.Text)
        Finally
            Mensajes(Sub() frm.Close(), "No")
        End Try
    End Sub

    <Fact>
    Public Sub QuoteLineQuantityIsEditedAndTheTotalsFollow()
        Dim nombre As String = "Editar" & Guid.NewGuid().ToString("N").Substring(0, 8)
        NuevoCliente(nombre)
        Dim producto As String = NuevoProducto()
        Dim frm As frmCotizaciones = jalviTo.My.MyProject.Forms.frmCotizaciones
        Dim editar = Function(cantidad As String) As List(Of String)
                         Dim textos As New List(Of String)
                         Modales(Sub() Evento(frm.dgDetalle, "OnCellContentDoubleClick", New DataGridViewCellEventArgs(frm.dgDetalle.Columns("clCantidad").Index, 0)),
                                 Function(f)
                                     Dim dialogo As frmEditarArticuloCotizaciones = TryCast(f, frmEditarArticuloCotizaciones)
                                     If dialogo Is Nothing Then Return False
                                     dialogo.txtCantidad.Text = cantidad
                                     textos = Mensajes(Sub() dialogo.btnAceptar.PerformClick())
                                     Return False
                                 End Function)
                         Return textos
                     End Function
        Try
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Elegir(frm.txtCodigoCliente, nombre, frm.dgClientes)
            Elegir(frm.txtIdentificador, producto, frm.dgProductos)
            frm.txtCantidad.Text = "2"
            frm.btnAgregar.PerformClick()
            Assert.Equal({"La cantidad no puede ser ceros"}, editar("0"))
            Assert.Equal(Format(232, "c"), frm.txtTotal.Text)
            Assert.Empty(editar("3"))
            Assert.Equal(3D, CDec(frm.dgDetalle.Rows(0).Cells("clCantidad").Value))
            Assert.Equal(Format(348, "c"), frm.txtTotal.Text)
            Assert.Equal(Format(48, "c"), frm.txtTotalIVA.Text)
        Finally
            Mensajes(Sub() frm.Close(), "No")
        End Try
    End Sub

    <Fact>
    Public Sub QuoteLineQuantityOutsideThePromotionKeepsThePriceWithoutTax()
        Dim producto As String = NuevoProducto()
        Dim id As Integer = CInt(programa.Valor("SELECT idProducto FROM Productos WHERE Identificador = @c", New SqlParameter("@c", producto)))
        programa.Valor("INSERT INTO ProductoPromocion (idproducto, idPrecio, desde, hasta) VALUES (@p, 1, 10, 20)", New SqlParameter("@p", id))
        Dim antes As String = ContaConfiguracion.MostrarPreciosConImpuestos
        ContaConfiguracion.MostrarPreciosConImpuestos = "0"
        Try
            Using dialogo As New frmEditarArticuloCotizaciones("1", "100", id)
                dialogo.Show()
                dialogo.txtCantidad.Text = "2"
                Assert.Equal(100D, CDec(dialogo.txtPrecio.Text))
            End Using
        Finally
            ContaConfiguracion.MostrarPreciosConImpuestos = antes
        End Try
    End Sub

    <Fact>
    Public Sub GlassQuoteTakesTheAreaAsQuantityIsSavedFoundAndPrinted()
        Dim nombre As String = "Cristal" & Guid.NewGuid().ToString("N").Substring(0, 8)
        NuevoCliente(nombre)
        Dim producto As String = NuevoProducto()
        Dim frm As frmCotizacionesCristal = jalviTo.My.MyProject.Forms.frmCotizacionesCristal
        Try
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Elegir(frm.txtCodigoCliente, nombre, frm.dgClientes)
            Elegir(frm.txtIdentificador, producto, frm.dgProductos)
            ' The length is typed while the width box is still cleared.
            frm.txtAncho.Text = ""
            frm.txtLargo.Text = "2.5"
            frm.txtAncho.Text = "1.2"
            Assert.Equal(3D, CDec(frm.txtCantidad.Text))
            frm.btnAgregar.PerformClick()
            Assert.Equal(Format(348, "c"), frm.txtTotal.Text)
            Assert.Equal({"Cotización guardada correctamente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Dim idCotizacion As String = frm.txtidCotizacion.Text
            Assert.Equal(2.5D, CDec(programa.Valor("SELECT LargoCristal FROM CotizacionesDetalle WHERE idCotizacion = @c", New SqlParameter("@c", CInt(idCotizacion)))))

            frm.btnLimpiar.PerformClick()
            Buscar(frm.btnBuscar, nombre)
            Assert.Equal(idCotizacion, frm.txtidCotizacion.Text)
            Assert.Equal(1.2D, CDec(frm.dgDetalle.Rows(0).Cells("clAnchoCristal").Value))
            Dim impresos As New List(Of String)
            Modales(Sub() frm.btnImprimir.PerformClick(), Function(f)
                                                             Dim impresion As frmImprimirCotizacionCristal = TryCast(f, frmImprimirCotizacionCristal)
                                                             If impresion Is Nothing Then Return False
                                                             impresion.cbFormato.SelectedIndex = 1
                                                             impresion.btnImprimir.PerformClick()
                                                             impresos = Celdas(impresion, "NombreCliente")
                                                             Return False
                                                         End Function)
            Assert.Contains(nombre, impresos)
            Assert.True(File.Exists(frm.txtRutaPDF.Text))
        Finally
            Mensajes(Sub() frm.Close(), "No")
        End Try
    End Sub

    <Fact>
    Public Sub QuoteOfACustomerBecomesAnOrderAndIsMarkedTaken()
        Dim nombre As String = "Convertir" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idProducto As Object = programa.Valor("SELECT idProducto FROM Productos WHERE Identificador = @c", New SqlParameter("@c", NuevoProducto()))
        Dim idCotizacion As Integer = CInt(programa.Valor("INSERT INTO Cotizaciones (idEmpresa, idCliente, NumeroCotizacion, Fecha, NombreCliente, Total) VALUES (@e, @c, 0, GETDATE(), @n, 116); " &
            "DECLARE @i int = SCOPE_IDENTITY(); INSERT INTO CotizacionesDetalle (idCotizacion, idProducto, Cantidad, Precio, PrecioFinal, PorcentajeDescuento, DescuentoDetalle, IvaDetalle, IEPSDetalle, " &
            "PorcientoIVA, PorcientoIEPS, Exento, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, TotalDetalle) VALUES (@i, @p, 1, 100, 116, 0, 0, 16, 0, 0.16, 0, 0, 100, 100, 116); SELECT @i",
            New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@c", NuevoCliente(nombre)), New SqlParameter("@n", nombre), New SqlParameter("@p", idProducto)))
        Dim frm As frmPedidosCliente = jalviTo.My.MyProject.Forms.frmPedidosCliente
        Try
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Modales(Sub() Evento(frm, "OnKeyUp", New KeyEventArgs(Keys.Control Or Keys.T)), Function(f)
                                                                                                Dim lista As frmConvertirVariasCotizacionesPedidoCliente = TryCast(f, frmConvertirVariasCotizacionesPedidoCliente)
                                                                                                If lista Is Nothing Then Return False
                                                                                                lista.dgDocumentos.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("id").Value) = idCotizacion).Cells("Seleccionar").Value = True
                                                                                                lista.btnAceptar.PerformClick()
                                                                                                Return True
                                                                                            End Function)
            Assert.Equal(nombre, frm.txtNombreCliente.Text)
            Assert.Equal(Format(116, "c"), frm.txtTotal.Text)
            Assert.Equal({"Pedido guardado correctamente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal(CInt(frm.txtidPedidoCliente.Text), CInt(programa.Valor("SELECT idFactura FROM Cotizaciones WHERE idCotizacion = @c", New SqlParameter("@c", idCotizacion))))
        Finally
            Mensajes(Sub() frm.Close(), "No")
        End Try
    End Sub

    <Fact>
    Public Sub QuotesOfThePeriodTotalTheSelectionAndPrintOnlyIt()
        Dim nombre As String = "Periodo" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idCliente As Integer = NuevoCliente(nombre)
        For Each total As Decimal In {116D, 58D, 29D}
            programa.Valor("INSERT INTO Cotizaciones (idEmpresa, idCliente, NumeroCotizacion, Fecha, NombreCliente, SubTotalAntesDescuento, ImporteDescuento, ImporteIVA, Total) " &
                           "VALUES (@e, @c, 0, GETDATE(), @n, @t / 1.16, 0, @t - @t / 1.16, @t)",
                           New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@c", idCliente), New SqlParameter("@n", nombre & "-" & CInt(total)), New SqlParameter("@t", total))
        Next
        programa.Valor("UPDATE Cotizaciones SET idFactura = idCotizacion WHERE NombreCliente = @n", New SqlParameter("@n", nombre & "-29"))
        Using frm As New frmReporteCotizacionesPeriodo
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Dim filas As List(Of DataGridViewRow) = frm.dgCotizaciones.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells("ClienteNombre").Value).StartsWith(nombre)).ToList()
            Assert.Equal(3, filas.Count)
            For Each fila As DataGridViewRow In filas.Where(Function(r) CDec(r.Cells("Total").Value) > 50)
                fila.Selected = True
            Next
            Assert.Equal(Format(174, "c"), frm.txtTotal.Text)
            Assert.Equal({nombre & "-116", nombre & "-58"}, ImpresoDesde(frm.btnImprimir, "ClienteNombre").OrderByDescending(Function(n) n.Length).ThenBy(Function(n) n))
            For Each facturado As Integer In {0, 1}
                frm.cbFacturado.SelectedValue = facturado
                frm.btnBuscar.PerformClick()
                Assert.Equal(If(facturado = 1, 1, 2), Celdas(frm.dgCotizaciones, "ClienteNombre").Where(Function(n) n.StartsWith(nombre)).Count())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OrdersOfThePeriodAreListedTotalledAndPrinted()
        Dim nombre As String = "PedidosMes" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idCliente As Integer = NuevoCliente(nombre)
        For Each subtotal As Decimal In {100D, 50D}
            programa.Valor("INSERT INTO PedidosCliente (idEmpresa, idCliente, NumeroPedidoCliente, Fecha, NombreCliente, SubTotalAntesDescuento, ImporteDescuento, ImporteIVA, ImporteIEPS, idUsuario) " &
                           "VALUES (@e, @c, 0, GETDATE(), @n, @s, 0, @s * 0.16, 0, @u)",
                           New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@c", idCliente), New SqlParameter("@n", nombre), New SqlParameter("@s", subtotal), New SqlParameter("@u", idUsuario))
        Next
        Using frm As New frmReportePedidosPeriodo
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Dim filas As List(Of DataGridViewRow) = frm.dgPedidos.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells("NombreCliente").Value) = nombre).ToList()
            Assert.Equal(2, filas.Count)
            filas.ForEach(Sub(r) r.Selected = True)
            Assert.Equal(Format(174, "c"), frm.txtTotal.Text)
            Assert.Equal(2, ImpresoDesde(frm.btnImprimir, "NombreCliente").Where(Function(n) n = nombre).Count())
        End Using
    End Sub

    <Fact>
    Public Sub CommissionPaymentsOfThePeriodAreListedAndPrinted()
        Dim nombre As String = "Pagos" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idComisionista As Integer = CInt(programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@n, @n, 10, @e, 'A'); SELECT SCOPE_IDENTITY()",
                                                           New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        programa.Valor("INSERT INTO FacturaComisionista (idfactura, idComisionista, ImporteComision, idUsuario, Fecha, Estatus, Nivel) VALUES (@f, @c, 20, @u, GETDATE(), 'A', '1'); " &
                       "INSERT INTO PagosComisiones (idFacturaComision, NumeroDocumento, Cantidad, Fecha, idUsuario) VALUES (SCOPE_IDENTITY(), @n, 15, GETDATE(), @u)",
                       New SqlParameter("@f", NuevaFactura(NuevoCliente(nombre), 116)), New SqlParameter("@c", idComisionista), New SqlParameter("@n", nombre), New SqlParameter("@u", idUsuario))
        Using frm As New frmReportePagoComisiones
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Dim fila As DataGridViewRow = frm.dgFacturas.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("NumeroDocumento").Value) = nombre)
            Assert.Equal(nombre, fila.Cells("Comisionista").Value)
            Assert.Equal(15D, CDec(fila.Cells("Cantidad").Value))
            Assert.Contains(nombre, ImpresoDesde(frm.btnImprimir, "Comisionista"))
        End Using
    End Sub

    <Fact>
    Public Sub SalesOfAnAgentWhoseIdHasAZeroListOnlyItsInvoices()
        Dim idComisionista As Integer
        Do ' until an id ends in 0, the digit the agent filter once dropped (20 read as 2)
            idComisionista = CInt(programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@n, @n, 1, @e, 'A'); SELECT SCOPE_IDENTITY()",
                                                 New SqlParameter("@n", "Ventas" & Guid.NewGuid().ToString("N").Substring(0, 8)), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        Loop Until idComisionista Mod 10 = 0
        Dim nombre As String = CStr(programa.Valor("SELECT Nombre FROM Comisionista WHERE idComisionista = @c", New SqlParameter("@c", idComisionista)))
        programa.Valor("UPDATE Facturas SET idVendedor = @c WHERE idFactura = @f", New SqlParameter("@c", idComisionista), New SqlParameter("@f", NuevaFactura(NuevoCliente(nombre), 580)))
        Using frm As New frmReporteVentasComisionista
            Assert.Empty(Mensajes(Sub() frm.Show()))
            frm.cbComisionista.SelectedValue = idComisionista
            Assert.Empty(Mensajes(Sub() frm.btnBuscar.PerformClick()))
            Assert.Equal({nombre}, Celdas(frm.dgFacturas, "ClienteNombre"))
        End Using
    End Sub

    <Fact>
    Public Sub CommissionsToPayArePrintedAndPaidTogetherUpToTheirBalance()
        Dim nombre As String = "PorPagar" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim idComisionista As Integer = CInt(programa.Valor("INSERT INTO Comisionista (CodigoComisionista, Nombre, Porcentaje, idEmpresa, Estatus) VALUES (@n, @n, 10, @e, 'A'); SELECT SCOPE_IDENTITY()",
                                                           New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        For Each importe As Decimal In {30D, 20D}
            programa.Valor("INSERT INTO FacturaComisionista (idfactura, idComisionista, MontoOriginal, MontoBase, PorcentajeComision, ImporteComision, idUsuario, Fecha, Estatus, Nivel) " &
                           "VALUES (@f, @c, 100, 100, 10, @i, @u, GETDATE(), 'A', CASE WHEN @i = 30 THEN '2' ELSE '1' END)",
                           New SqlParameter("@f", NuevaFactura(NuevoCliente(nombre), 116)), New SqlParameter("@c", idComisionista), New SqlParameter("@i", importe), New SqlParameter("@u", idUsuario))
        Next
        programa.Valor("INSERT INTO TipoOperacion (TipoOperacion) VALUES (@n); INSERT INTO Bancos (Banco) VALUES (@n)", New SqlParameter("@n", nombre))
        Using frm As New frmReporteComisionesPorPagar
            Assert.Empty(Mensajes(Sub() frm.Show()))
            Assert.Equal({"Debe seleccionar una Factura"}, Mensajes(Sub() frm.btnPagos.PerformClick()))
            For Each fila As DataGridViewRow In frm.dgFacturas.Rows
                fila.Selected = True
            Next
            If frm.dgFacturas.Rows.Count > 1 Then Assert.Equal({"Debe filtrar por solo un comisionista"}, Mensajes(Sub() frm.btnPagos.PerformClick()))

            frm.cbComisionista.SelectedValue = idComisionista
            frm.btnBuscar.PerformClick()
            Assert.Equal({nombre, nombre}, ImpresoDesde(frm.btnImprimir, "Comisionista"))
            For Each fila As DataGridViewRow In frm.dgFacturas.Rows
                fila.Selected = True
            Next
            Assert.Equal(Format(50, "c"), frm.txtTotal.Text)
            Modales(Sub() frm.btnPagos.PerformClick(), Function(f)
                                                          Dim pago As frmPagosComisionesMultiples = TryCast(f, frmPagosComisionesMultiples)
                                                          If pago Is Nothing Then Return False
                                                          pago.cbTipoOperacion.SelectedIndex = pago.cbTipoOperacion.FindStringExact(nombre)
                                                          pago.txtImporte.Text = "50.01"
                                                          Assert.Equal({"Revise la cantidad. No puede ser mayor al total pendiente de las comisiones."}, Mensajes(Sub() pago.btnGuardar.PerformClick()))
                                                          pago.txtImporte.Text = "40"
                                                          Assert.Equal({"Pago registrado."}, Mensajes(Sub() pago.btnGuardar.PerformClick()))
                                                          Return True
                                                      End Function)
            Assert.Equal(1, frm.dgFacturas.Rows.Count)
            Dim resto As DataGridViewRow = frm.dgFacturas.Rows(0)
            Assert.Equal(10D, CDec(resto.Cells("ImporteComision").Value) - CDec(resto.Cells("Pagado").Value))

            ' One row alone is paid in the payments form of its level (frmPagosComisiones2 for level 2).
            resto.Selected = True
            Modales(Sub() frm.btnPagos.PerformClick(), Function(f)
                                                          Dim pago As frmPagosComisiones = TryCast(f, frmPagosComisiones)
                                                          If pago Is Nothing Then Return False
                                                          Assert.Equal(CStr(resto.Cells("Nivel").Value) = "2", TypeOf pago Is frmPagosComisiones2)
                                                          pago.cbTipoOperacion.SelectedIndex = pago.cbTipoOperacion.FindStringExact(nombre)
                                                          pago.txtImporte.Text = "10"
                                                          pago.txtNumeroDocumento.Text = "T-2"
                                                          pago.cbBanco.SelectedIndex = pago.cbBanco.FindStringExact(nombre)
                                                          Assert.Empty(Mensajes(Sub() pago.btnGuardar.PerformClick()))
                                                          Return False
                                                      End Function)
            Assert.Equal(0, frm.dgFacturas.Rows.Count)
        End Using
        Assert.Equal(50D, CDec(programa.Valor("SELECT SUM(P.Cantidad) FROM PagosComisiones P JOIN FacturaComisionista F ON F.idFacturaComisionista = P.idFacturaComision WHERE F.idComisionista = @c",
                                              New SqlParameter("@c", idComisionista))))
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

    ''' <summary>Types a text in a search box and clicks the first row of the list it fills, as a user picks a customer or a product.</summary>
    Private Shared Sub Elegir(ByVal caja As TextBox, ByVal texto As String, ByVal lista As DataGridView)
        Assert.Empty(Mensajes(Sub() caja.Text = texto))
        Assert.Equal(1, lista.Rows.Count)
        Evento(lista, "OnCellContentClick", New DataGridViewCellEventArgs(1, 0))
    End Sub

    ''' <summary>Presses a search button and, in the search dialog it opens, finds the text and accepts the first row.</summary>
    Private Shared Sub Buscar(ByVal boton As Telerik.WinControls.UI.RadButton, ByVal texto As String)
        Modales(Sub() boton.PerformClick(), Function(f)
                                                Dim caja As TextBox = f.Controls.Find("txtBuscar", True).OfType(Of TextBox)().FirstOrDefault()
                                                If caja Is Nothing Then Return False
                                                caja.Text = texto
                                                CType(f.Controls.Find("btnBuscar", True)(0), Button).PerformClick()
                                                CType(f.Controls.Find("btnAceptar", True)(0), Button).PerformClick()
                                                Return True
                                            End Function)
    End Sub

    ''' <summary>Presses a form's mail button and sends its PDF from the mail dialog (to the address given, else the one it proposes); returns the message sent.</summary>
    Private Function Enviado(ByVal boton As Telerik.WinControls.UI.RadButton, ByVal direccion As String) As String
        Return Correo(Sub() Modales(Sub() boton.PerformClick(), Function(f)
                                                                   Dim mail As frmMailCotizaciones = TryCast(f, frmMailCotizaciones)
                                                                   If mail Is Nothing Then Return False
                                                                   If direccion IsNot Nothing Then mail.txtEmail.Text = direccion
                                                                   Assert.Equal({"Correo enviado con exito."}, Mensajes(Sub() mail.btnEnviar.PerformClick()))
                                                                   Return True
                                                               End Function))
    End Function

    ''' <summary>Runs an action with the company's mail pointed at the SMTP stand-in and returns the one message it sent.</summary>
    Private Function Correo(ByVal action As Action) As String
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "jalvito-correo-" & Guid.NewGuid().ToString("N"))
        Dim puerto As Integer = Programa.PuertoLibre()
        Dim dll As String = GetType(VentasTests).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().
            First(Function(a) a.Key = "SmtpStandIn").Value
        Using servidor As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {puerto} ""{carpeta}""") With {.UseShellExecute = False})
            Try
                Programa.EsperarPuerto(puerto, servidor)
                programa.Valor("DELETE FROM EmpresaMail WHERE idEmpresa = @e; INSERT INTO EmpresaMail (idEmpresa, DireccionCorreo, SMTPHost, SMTPPort, Usuario, Contrasena, HabilitarSSL, Mensaje) " &
                               "VALUES (@e, 'ventas@empresa.example', '127.0.0.1', @p, 'u', 'c', 0, 'Estado de cuenta')",
                               New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@p", CStr(puerto)))
                fnDatosEmpresaMail(CInt(DatosEmpresa.idEmpresa))
                action()
                Return File.ReadAllText(Directory.GetFiles(carpeta, "*.eml").Single())
            Finally
                servidor.Kill()
                servidor.WaitForExit()
                If Directory.Exists(carpeta) Then Directory.Delete(carpeta, True)
                programa.Valor("DELETE FROM EmpresaMail WHERE idEmpresa = @e", New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))
                fnDatosEmpresaMail(CInt(DatosEmpresa.idEmpresa))
            End Try
        End Using
    End Function

    ''' <summary>A product at 100 plus IVA (the company's rate set to 16), with a unit and a family, under a new code.</summary>
    Private Function NuevoProducto() As String
        Dim codigo As String = "PV" & Guid.NewGuid().ToString("N").Substring(0, 8)
        programa.Valor("IF NOT EXISTS (SELECT 1 FROM EmpresaImpuestos WHERE idEmpresa = @e) INSERT INTO EmpresaImpuestos (idEmpresa, IVA) VALUES (@e, 16); " &
                       "IF NOT EXISTS (SELECT 1 FROM UnidadMedida WHERE ClaveUnidadMedida = 'H87') INSERT INTO UnidadMedida (UnidadMedida, ClaveUnidadMedida, Estatus) VALUES ('Pieza', 'H87', 'A'); " &
                       "IF NOT EXISTS (SELECT 1 FROM TipoProducto WHERE idEmpresa = @e) INSERT INTO TipoProducto (Descripcion, TipoProducto, idEmpresa) VALUES ('General', 'General', @e); " &
                       "INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, PrecioCompra, Existencia, idUnidadMedida, AplicaIVA, Estatus, idTipoProducto) " &
                       "VALUES (@e, @c, @c, 100, 0, 100, (SELECT MIN(idUnidadMedida) FROM UnidadMedida WHERE ClaveUnidadMedida = 'H87'), 1, 'A', (SELECT MIN(idTipoProducto) FROM TipoProducto WHERE idEmpresa = @e))",
                       New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@c", codigo))
        fnCargarDatosEmpresaImpuestos(DatosEmpresa.idEmpresa)
        Return codigo
    End Function

    ''' <summary>Raises a control's event as Windows does (its protected On... method).</summary>
    Friend Shared Sub Evento(ByVal control As Control, ByVal metodo As String, ByVal args As EventArgs)
        control.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(control, {args})
    End Sub

    Private Function NuevoCliente(ByVal nombre As String) As Integer
        Return CInt(programa.Valor("INSERT INTO Cliente (Nombre, RFC, idEmpresa, Estatus, Localidad) VALUES (@n, 'XAXX010101000', @e, 'A', 'Centro'); SELECT SCOPE_IDENTITY()",
                                   New SqlParameter("@n", nombre), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
    End Function

    Private Function NuevaFactura(ByVal idCliente As Integer, ByVal total As Decimal) As Integer
        Return CInt(programa.Valor("INSERT INTO Facturas (Fecha, idTipoDocumento, Estatus, Folio, idCliente, idEmpresa, Serie, SubTotalConDescuento, ImporteIVA, Total, idUsuario) VALUES (GETDATE(), 1, 'A', 1, @c, @e, 'A', @t, 0, @t, @u); " &
                                   "DECLARE @f int = SCOPE_IDENTITY(); INSERT INTO FacturasDetalle (idFactura, Cantidad, DescripcionProducto, PrecioFinal, SubTotalConDescuentoDetalle, TotalDetalle) VALUES (@f, 1, 'Servicio', @t, @t, @t); SELECT @f",
                                   New SqlParameter("@c", idCliente), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@t", total), New SqlParameter("@u", idUsuario)))
    End Function

    Private Function Filas(ByVal tabla As String, ByVal idFactura As Integer) As Integer
        Return CInt(programa.Valor("SELECT COUNT(*) FROM " & tabla & " WHERE idFactura = @f", New SqlParameter("@f", idFactura)))
    End Function

    ''' <summary>The texts of a grid column in a form (the report viewer's grid included).</summary>
    Friend Shared Function Celdas(ByVal raiz As Control, ByVal columna As String) As List(Of String)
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
    Friend Shared Function Mensajes(ByVal action As Action, Optional ByVal boton As String = Nothing) As List(Of String)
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

    ''' <summary>Runs an action; each modal form it opens is handed to the inspector, then closed unless the inspector closed it
    ''' (the dialogs the inspector itself opens are left to it).</summary>
    Friend Shared Sub Modales(ByVal action As Action, ByVal inspector As Func(Of Form, Boolean))
        Dim antes As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim vistos As New HashSet(Of Form)
        Dim ocupado As Boolean = False
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   If ocupado Then Return
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not antes.Contains(f) AndAlso f.Modal AndAlso vistos.Add(f) Then
                                           ocupado = True
                                           If Not inspector(f) Then f.Close()
                                           ocupado = False
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
            t.Stop()
        End Using
    End Sub

End Class
