Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports jalviTo
Imports Xunit

''' <summary>
''' The core invoice: the CFDI 3.3 invoice of frmFactura33 saved, sealed with a CSD the test makes
''' (openssl), stamped and cancelled through the stamping stand-in, printed and mailed.
''' </summary>
<Collection("Programa")>
Public Class FacturacionTests
    Implements IDisposable

    Private ReadOnly programa As Programa
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
        ' The program's start (frmPrincipal) works in es-MX: dates are read as dd/MM/yyyy.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-MX")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    <Fact>
    Public Sub InvoiceIsSavedStampedPrintedMailedAndCancelled()
        Dim d As Datos = Sembrar()
        Dim correo As String = Path.Combine(Path.GetTempPath(), "jalvito-correo-" & Guid.NewGuid().ToString("N"))
        Dim puertoCorreo As Integer = Programa.PuertoLibre()
        Dim smtp As String = GetType(FacturacionTests).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().First(Function(a) a.Key = "SmtpStandIn").Value
        Dim cancela As String = DatosUsuario.CancelarFacturas
        Using timbrado As Process = IniciarTimbrado(), servidorCorreo As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{smtp}"" {puertoCorreo} ""{correo}""") With {.UseShellExecute = False})
            Try
                Programa.EsperarPuerto(puertoCorreo, servidorCorreo)
                Leer("DELETE FROM EmpresaMail WHERE idEmpresa = 1; INSERT INTO EmpresaMail (idEmpresa, DireccionCorreo, SMTPHost, SMTPPort, Usuario, Contrasena, HabilitarSSL, Mensaje) VALUES (1, 'facturas@empresa.example', '127.0.0.1', @p0, 'u', 'c', 0, 'Su factura')", CStr(puertoCorreo))
                CertificadoDePrueba()
                DatosUsuario.CancelarFacturas = "1"
                Using frm As frmFactura33 = NuevaFactura(d, 2, 100)
                    Assert.Equal({"Debe guardar el documento antes de timbrarlo."}, Mensajes(Sub() frm.btnTimbrar.PerformClick()))
                    Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
                    Dim idFactura As Integer = CInt(frm.txtidFactura.Text)
                    Assert.Equal(232D, CDec(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)))

                    ' Stamped: the UUID of the stand-in's TimbreFiscalDigital in the XML and the database, then printed.
                    Mensajes(Sub() frm.btnTimbrar.PerformClick())
                    Dim uuid As String = CStr(Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", idFactura))
                    Assert.Matches("^[0-9A-F-]{36}$", uuid)
                    Dim xml As New XmlDocument()
                    xml.LoadXml(File.ReadAllText(frm.txtRutaXML.Text))
                    Assert.Equal(uuid, CType(xml.GetElementsByTagName("tfd:TimbreFiscalDigital")(0), XmlElement).GetAttribute("UUID"))
                    Assert.Equal(DatosEmpresaCertificado.Serie, xml.DocumentElement.GetAttribute("NoCertificado"))
                    Assert.NotEqual("", xml.DocumentElement.GetAttribute("Sello"))
                    ' The line's 16% IVA (32 on 200) is declared, as the total of 232 charges it.
                    Assert.Equal(32D, CDec(xml.DocumentElement("cfdi:Impuestos").GetAttribute("TotalImpuestosTrasladados")))
                    Assert.True(File.Exists(frm.txtRutaXML.Text.Replace(".xml", ".pdf").Replace("\", "/")))

                    ' Mailed with the XML and the PDF, as the Mail button opens it.
                    Using mail As New frmMail33(frm.txtRutaXML.Text, idFactura)
                        mail.Show()
                        Application.DoEvents()
                        mail.txtEmail.Text = "cliente@correo.example"
                        mail.txtMensaje.Text = "Su factura" & vbCrLf & "Gracias"
                        Assert.Equal({"Correo enviado con exito."}, Mensajes(Sub() mail.btnEnviar.PerformClick()))
                    End Using
                    Dim eml As String = File.ReadAllText(Directory.GetFiles(correo, "*.eml").Single())
                    ' The HTML body keeps the typed line break.
                    Assert.Contains("Su factura<br>Gracias", eml)
                    Assert.Contains("cliente@correo.example", eml)
                    Assert.Contains(Path.GetFileName(frm.txtRutaXML.Text).Replace(" ", ""), eml.Replace(" ", "").Replace(vbCrLf & vbTab, ""))
                    Assert.Contains(".pdf", eml)

                    ' Cancelled: a reason is required, then the stand-in acknowledges it.
                    Assert.Contains("Factura NO cancelada. Debe escribir un motivo. Reintente.", Mensajes(Sub() frm.btnEliminar.PerformClick()))
                    frm.btnEliminar.Enabled = True
                    Mensajes(Sub() frm.btnEliminar.PerformClick(), respuesta:="Error en el precio")
                    Assert.Equal("C", Leer("SELECT Estatus FROM Facturas WHERE idFactura = @p0", idFactura))
                    Assert.True(File.Exists(frm.txtRutaXML.Text.Replace(".xml", "_Acuse.xml").Replace("\", "/")))
                End Using
            Finally
                DatosUsuario.CancelarFacturas = cancela
                timbrado.Kill()
                servidorCorreo.Kill()
                Leer("DELETE FROM EmpresaMail WHERE idEmpresa = 1")
                fnDatosEmpresaMail(1)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SaveRefusesPPDWithoutForm99RequiredFieldsAndAnInvoiceWithoutLines()
        Dim d As Datos = Sembrar()
        Using frm As frmFactura33 = NuevaFactura(d, 1, 50)
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbMetodoPago.SelectedValue = "PPD"
            Assert.Equal({"Cuando se tiene el valor PPD en el campo MetodoPago se debe registrar la clave 99 en el campo FormaPago."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.cbMetodoPago.SelectedValue = "PUE"
            ' Required fields: the payment form and the CFDI use.
            frm.cbFormaPago.SelectedValue = "0"
            Assert.Equal({"Debe seleccionar el forma de pago."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbUsoCfdi.SelectedValue = "0"
            Assert.Equal({"Debe seleccionar uso del CFDi"}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.cbUsoCfdi.SelectedValue = "G03"
            frm.dgDetalle.Rows.Clear()
            Assert.Single(Mensajes(Sub() frm.btnGuardar.PerformClick()), Function(m) m.StartsWith("Debe agregar al comprobante a menos un concepto."))
        End Using
        Assert.Equal(0, CInt(Leer("SELECT COUNT(*) FROM Facturas F JOIN Cliente C ON C.idCliente = F.idCliente WHERE C.RFC = @p0", d.RFC)))
    End Sub

    <Fact>
    Public Sub InvoiceOnCreditWithNoClientAsksForTheClient()
        Dim d As Datos = Sembrar()
        Leer("IF NOT EXISTS (SELECT 1 FROM CondicionesPago WHERE CondicionesPago = 'CREDITO 30 DIAS') INSERT INTO CondicionesPago (CondicionesPago) VALUES ('CREDITO 30 DIAS')")
        Using frm As New frmFactura33
            frm.Show()
            Application.DoEvents()
            ' A new document (Nuevo) leaves the client's data empty.
            frm.btnLimpiar.PerformClick()
            frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
            Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
            frm.cbUsoCfdi.SelectedValue = "G03"
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbMetodoPago.SelectedValue = "PUE"
            frm.cbCondicionesPago.SelectedIndex = frm.cbCondicionesPago.FindStringExact("CREDITO 30 DIAS")
            Assert.Equal({"Debe seleccionar el cliente."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub LinePricedFromItsListAndEditedIsSavedWithDiscountAndTaxOnTheNextFolio()
        Dim d As Datos = Sembrar()
        Leer("UPDATE Productos SET PrecioMayorista = 80 WHERE idProducto = @p0", d.idProducto)
        Dim precioEditable As String = DatosUsuario.PtoVentaPrecio
        DatosUsuario.PtoVentaPrecio = "1"
        Try
            Using primera As frmFactura33 = NuevaFactura(d, 1, 100)
                Assert.Empty(Mensajes(Sub() primera.btnGuardar.PerformClick()))
            End Using
            Using frm As frmFactura33 = Encabezado(d)
                ' The price link lists the product's prices; the wholesale one is taken.
                Mensajes(Sub() Manejador(frm, "lnkPrecio_LinkClicked", New LinkLabelLinkClickedEventArgs(New LinkLabel.Link()), frm.lnkPrecio), enDialogo:=Sub(f)
                                                                                                                                                         Dim lista As frmListaPrecios = CType(f, frmListaPrecios)
                                                                                                                                                         lista.dgPrecios.CurrentCell = lista.dgPrecios.Rows(1).Cells("Nombre")
                                                                                                                                                         lista.btnAceptar.PerformClick()
                                                                                                                                                     End Sub)
                Assert.Equal(80D, CDec(frm.txtPrecio.Text))
                frm.txtCantidad.Text = "2"
                frm.txtPorcentajeDescuento.Text = "10"
                Assert.Empty(Mensajes(Sub() frm.btnAgregar.PerformClick()))
                ' A double click on the quantity opens the line's editor: 3 instead of 2.
                Dim textos As New List(Of String)
                Mensajes(Sub() Manejador(frm, "dgDetalle_CellContentDoubleClick", New DataGridViewCellEventArgs(frm.dgDetalle.Columns("clCantidad").Index, 0), frm.dgDetalle), enDialogo:=Sub(f)
                                                                                                                                                                                             Dim editor As frmEditarArticulo33 = CType(f, frmEditarArticulo33)
                                                                                                                                                                                             editor.txtCantidad.Text = "0"
                                                                                                                                                                                             textos = Mensajes(Sub() editor.btnAceptar.PerformClick())
                                                                                                                                                                                             editor.txtCantidad.Text = "3"
                                                                                                                                                                                             editor.btnAceptar.PerformClick()
                                                                                                                                                                                         End Sub)
                Assert.Equal({"La cantidad no puede ser ceros"}, textos)
                frm.cbFormaPago.SelectedValue = "01"
                frm.cbMetodoPago.SelectedValue = "PUE"
                Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
                Dim id As Integer = CInt(frm.txtidFactura.Text)
                ' 3 x 80 = 240, less 10% = 216, plus 16% VAT = 250.56; the folio follows the first invoice's.
                Assert.Equal({3D, 24D, 250.56D}, {"Cantidad", "DescuentoDetalle", "TotalDetalle"}.Select(Function(c) Math.Round(CDec(Leer("SELECT " & c & " FROM FacturasDetalle WHERE idFactura = @p0", id)), 2)))
                Assert.Equal(250.56D, CDec(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", id)))
                Assert.Equal({2, 2}, {CInt(Leer("SELECT Folio FROM Facturas WHERE idFactura = @p0", id)), CInt(Leer("SELECT UltimoFolioUsado FROM EmpresaFolios WHERE idTipoDocumento = @p0", d.idTipoDocumento))})
            End Using
        Finally
            DatosUsuario.PtoVentaPrecio = precioEditable
        End Try
    End Sub

    <Fact>
    Public Sub DoubleClickOnAHeaderOfTheLinesEditsNoLine()
        Dim d As Datos = Sembrar()
        Dim precioEditable As String = DatosUsuario.PtoVentaPrecio
        DatosUsuario.PtoVentaPrecio = "1"
        Try
            Using frm As frmFactura33 = NuevaFactura(d, 2, 100)
                ' The quantity column's header, then the line's row header.
                Assert.Empty(Mensajes(Sub() Manejador(frm, "dgDetalle_CellContentDoubleClick", New DataGridViewCellEventArgs(frm.dgDetalle.Columns("clCantidad").Index, -1), frm.dgDetalle)))
                Assert.Empty(Mensajes(Sub() Manejador(frm, "dgDetalle_CellContentDoubleClick", New DataGridViewCellEventArgs(-1, 0), frm.dgDetalle)))
                Assert.Equal(2D, CDec(frm.dgDetalle.Rows(0).Cells("clCantidad").Value))
            End Using
        Finally
            DatosUsuario.PtoVentaPrecio = precioEditable
        End Try
    End Sub

    <Fact>
    Public Sub ClickOnARowHeaderOfTheLinesLeavesThemReadOnly()
        Dim d As Datos = Sembrar()
        Using frm As frmFactura33 = NuevaFactura(d, 2, 100)
            Assert.Empty(Mensajes(Sub() Manejador(frm, "dgDetalle_CellClick", New DataGridViewCellEventArgs(-1, 0), frm.dgDetalle)))
            Assert.True(frm.dgDetalle.ReadOnly)
        End Using
    End Sub

    <Fact>
    Public Sub LineIsAddedWithTheLocalTaxBoxLeftEmpty()
        Dim d As Datos = Sembrar()
        Using frm As frmFactura33 = Encabezado(d)
            ' The local tax box is cleared by the user, as the other tax boxes may be.
            frm.txtIMCD.Text = ""
            frm.txtCantidad.Text = "2"
            frm.txtPrecio.Text = "100"
            Assert.Empty(Mensajes(Sub() frm.btnAgregar.PerformClick()))
            ' 2 x 100 plus 16% VAT, with no local tax.
            Assert.Equal(232D, CDec(frm.txtTotal.Text.Replace("$", "").Replace(",", "")))
        End Using
    End Sub

    <Fact>
    Public Sub ContractDatesOfALineAreSavedAndTheContractShowsAsComingDue()
        Dim d As Datos = Sembrar()
        Using frm As frmFactura33 = NuevaFactura(d, 1, 100)
            ' The contract's dates, typed into the line's cells.
            frm.dgDetalle.Rows(0).Cells("clFechaInicialContrato").Value = "01/01/2031"
            frm.dgDetalle.Rows(0).Cells("clFechaFinalContrato").Value = "15/03/2031"
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Using reporte As New frmReporteContratosProximosVencer
            reporte.Show()
            Application.DoEvents()
            reporte.dtpFechaInicial.Value = New Date(2031, 3, 1)
            reporte.dtpFechaFinal.Value = New Date(2031, 3, 31)
            reporte.btnBuscar.PerformClick()
            Assert.Contains(d.Identificador, reporte.dgCotizaciones.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells("Identificador").Value)))
        End Using
    End Sub

    <Fact>
    Public Sub UtilityReportGivesTheInvoicedUnitPriceWithoutVatAndItsProfit()
        Dim d As Datos = Sembrar()
        Leer("UPDATE Productos SET PrecioCompra = 15 WHERE idProducto = @p0", d.idProducto)
        Using frm As frmFactura33 = NuevaFactura(d, 2, 40)
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Using reporte As New frmReporteEspecialUtilidad
            reporte.Show()
            Application.DoEvents()
            Dim fila As DataGridViewRow = reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().Single(Function(r) d.Identificador.Equals(r.Cells("Identificador").Value))
            ' Sold at 40 + 16% VAT, bought at 15: 25 a piece, 166.67% over the cost.
            Assert.Equal({40D, 46.4D, 25D, 166.67D, 50D}, {"PrecioSinIVA", "PrecioConIVA", "GananciaPieza", "PorcientoUtilidad", "UtilidadBruta"}.Select(Function(c) Math.Round(CDec(fila.Cells(c).Value), 2)))
        End Using
    End Sub

    <Fact>
    Public Sub SellerIsChangedOnASavedInvoiceOnly()
        Dim d As Datos = Sembrar()
        Dim idVendedor As Integer = Id("INSERT INTO Comisionista (idEmpresa, Nombre, Estatus) VALUES (1, @p0, 'A')", "Vendedor " & d.Identificador)
        Using frm As frmFactura33 = NuevaFactura(d, 1, 100)
            Dim cambiar As New KeyEventArgs(Keys.Control Or Keys.Alt Or Keys.V)
            Assert.Equal({"Debe seleccionar una factura"}, Mensajes(Sub() Manejador(frm, "frmFactura_KeyUp", cambiar)))
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Dim textos As New List(Of String)
            Mensajes(Sub() Manejador(frm, "frmFactura_KeyUp", cambiar), enDialogo:=Sub(f)
                                                                                         Dim vendedor As frmCambiarVendedor = CType(f, frmCambiarVendedor)
                                                                                         vendedor.cbComisionista.SelectedValue = idVendedor
                                                                                         textos = Mensajes(Sub() vendedor.btnGuardar.PerformClick())
                                                                                     End Sub)
            Assert.Equal({"Vendedor actualizado."}, textos)
            Assert.Equal(idVendedor, CInt(Leer("SELECT idVendedor FROM Facturas WHERE idFactura = @p0", CInt(frm.txtidFactura.Text))))
            Assert.Equal(idVendedor, CInt(frm.cbComisionista.SelectedValue))
        End Using
    End Sub

    <Fact>
    Public Sub DiscountStoredAsAnAmountOnlyIsReloadedAsStored()
        Dim d As Datos = Sembrar()
        Using primera As frmFactura33 = NuevaFactura(d, 3, 100)
            Assert.Empty(Mensajes(Sub() primera.btnGuardar.PerformClick()))
            ' The line keeps its discount as an amount only: 25 off its 300, no percentage.
            Leer("UPDATE FacturasDetalle SET PorcentajeDescuento = 0, DescuentoDetalle = 25 WHERE idFactura = @p0", CInt(primera.txtidFactura.Text))
        End Using
        Dim frm As frmFactura33 = jalviTo.My.MyProject.Forms.frmFactura33
        Try
            frm.Show()
            Application.DoEvents()
            Mensajes(Sub() frm.btnBuscar.PerformClick(), enDialogo:=Sub(f)
                                                                        Dim buscar As frmBuscarFactura33 = CType(f, frmBuscarFactura33)
                                                                        buscar.txtRFCCliente.Text = d.RFC
                                                                        buscar.btnBuscar.PerformClick()
                                                                        buscar.dgFacturas.CurrentCell = buscar.dgFacturas.Rows(0).Cells("Folio")
                                                                        Manejador(buscar, "dgFacturas_CellDoubleClick", New DataGridViewCellEventArgs(0, 0), buscar.dgFacturas)
                                                                    End Sub)
            ' 300 less 25 is 275, plus 16% VAT 319.
            Assert.Equal({25D, 319D}, {"clDescuento", "clTotal"}.Select(Function(c) CDec(frm.dgDetalle.Rows(0).Cells(c).Value)))
        Finally
            frm.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("Cotizaciones", "idCotizacion", "NumeroCotizacion", Keys.Control Or Keys.T)>
    <InlineData("PedidosCliente", "idPedidoCliente", "NumeroPedidoCliente", Keys.Control Or Keys.D)>
    Public Sub QuoteOrOrderOfTheClientBecomesTheInvoiceAndIsLinkedToIt(ByVal tabla As String, ByVal clave As String, ByVal numero As String, ByVal teclas As Keys)
        Dim d As Datos = Sembrar()
        Dim idCliente As Integer = CInt(Leer("SELECT idCliente FROM Cliente WHERE RFC = @p0", d.RFC))
        Dim idDocumento As Integer = Id("INSERT INTO " & tabla & " (idEmpresa, idCliente, " & numero & ", Fecha, NombreCliente, Estatus) VALUES (1, @p0, 1, GETDATE(), 'Cliente', 'A')", idCliente)
        Leer("INSERT INTO " & tabla & "Detalle (" & clave & ", idProducto, Cantidad, Precio, PrecioFinal, PorcentajeDescuento, DescuentoDetalle, IvaDetalle, IEPSDetalle, PorcientoIVA, PorcientoIEPS, Exento, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, TotalDetalle) VALUES (@p0, @p1, 2, 100, 116, 0, 0, 32, 0, 0.16, 0, 0, 200, 200, 232)", idDocumento, d.idProducto)
        Using frm As New frmFactura33
            frm.Show()
            Application.DoEvents()
            ' Ctrl+T (quotes) or Ctrl+D (orders) lists what is not yet invoiced; nothing is taken until one is chosen.
            Dim textos As New List(Of String)
            Mensajes(Sub() Manejador(frm, "frmFactura_KeyUp", New KeyEventArgs(teclas)), boton:="-", enDialogo:=Sub(f)
                                                                                                               Dim lista As frmConvertirVariasCotizaciones33 = CType(f, frmConvertirVariasCotizaciones33)
                                                                                                               textos = Mensajes(Sub() lista.btnAceptar.PerformClick())
                                                                                                               lista.dgDocumentos.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("id").Value) = idDocumento).Cells("Seleccionar").Value = True
                                                                                                               lista.btnAceptar.PerformClick()
                                                                                                           End Sub)
            Assert.Equal({"Seleccione al menos un documento."}, textos)
            Assert.Equal(d.RFC, frm.txtCodigoCliente.Text)
            frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
            Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
            frm.cbUsoCfdi.SelectedValue = "G03"
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbMetodoPago.SelectedValue = "PUE"
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Dim idFactura As Integer = CInt(frm.txtidFactura.Text)
            Assert.Equal({2D, 232D}, {CDec(Leer("SELECT Cantidad FROM FacturasDetalle WHERE idFactura = @p0", idFactura)), CDec(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura))})
            Assert.Equal(idCliente, CInt(Leer("SELECT idCliente FROM Facturas WHERE idFactura = @p0", idFactura)))
            ' The converted document is now the invoice's and leaves the list.
            Assert.Equal(idFactura, CInt(Leer("SELECT idFactura FROM " & tabla & " WHERE " & clave & " = @p0", idDocumento)))
        End Using
    End Sub

    <Fact>
    Public Sub SalesNoteIsInvoicedAndMarkedAsInvoiced()
        Dim d As Datos = Sembrar()
        Dim nota As New Datos With {.RFC = d.RFC, .Identificador = d.Identificador, .idProducto = d.idProducto}
        nota.idTipoDocumento = Id("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0,'ingreso',0)", "NOTA DE VENTA " & d.Identificador)
        Leer("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1,@p0,'N',1,0,'A')", nota.idTipoDocumento)
        Dim idNota As Integer
        Using frm As frmFactura33 = NuevaFactura(nota, 2, 100)
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            idNota = CInt(frm.txtidFactura.Text)
        End Using
        Using frm As New frmFactura33
            frm.Show()
            Application.DoEvents()
            ' Ctrl+N lists the notes not yet invoiced; the chosen one's lines and client come over.
            Mensajes(Sub() Manejador(frm, "frmFactura_KeyUp", New KeyEventArgs(Keys.Control Or Keys.N)), boton:="-", enDialogo:=Sub(f)
                                                                                                                                  Dim lista As frmConvertirVariasNotaVenta33 = CType(f, frmConvertirVariasNotaVenta33)
                                                                                                                                  lista.dgDocumentos.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("id").Value) = idNota).Cells("Seleccionar").Value = True
                                                                                                                                  lista.btnAceptar.PerformClick()
                                                                                                                              End Sub)
            frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
            Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
            frm.cbUsoCfdi.SelectedValue = "G03"
            frm.txtCantidad.Text = "1"
            Assert.Equal({"Esta factura corresponde a una nota de venta/ticket, no se puede modificar."}, Mensajes(Sub() frm.btnAgregar.PerformClick()))
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbMetodoPago.SelectedValue = "PUE"
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Assert.Equal(232D, CDec(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", CInt(frm.txtidFactura.Text))))
            Assert.Equal({"1", CStr(idNota)}, {CStr(Leer("SELECT CAST(facturado AS int) FROM Facturas WHERE idFactura = @p0", idNota)), CStr(Leer("SELECT idNotaVenta FROM Facturas WHERE idFactura = @p0", idNota))})
        End Using
    End Sub

    <Theory>
    <InlineData(Keys.Control Or Keys.G, "XAXX010101000", 1)>
    <InlineData(Keys.Control Or Keys.R, Nothing, 0)>
    Public Sub GlobalOrConsumptionInvoiceGathersTheNotes(ByVal teclas As Keys, ByVal rfc As String, ByVal esGlobal As Integer)
        Dim d As Datos = Sembrar()
        Dim restaurante As String = ContaConfiguracion.ModuloRestaurante
        ContaConfiguracion.ModuloRestaurante = "1"
        Try
            Dim nota As New Datos With {.RFC = d.RFC, .Identificador = d.Identificador, .idProducto = d.idProducto}
            nota.idTipoDocumento = Id("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0,'ingreso',0)", "TICKET " & d.Identificador)
            Leer("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1,@p0,'T',1,0,'A')", nota.idTipoDocumento)
            ' The generic concepts (Predeterminados.VENTAS / CONSUMO) and the general public client, which no screen writes.
            Leer("IF NOT EXISTS (SELECT 1 FROM Cliente WHERE RFC = 'XAXX010101000' AND UPPER(Nombre) = 'PUBLICO EN GENERAL' AND idEmpresa = 1) INSERT INTO Cliente (idEmpresa, Nombre, RFC, CodigoPostal, Estatus, DiasCredito, LimiteCredito) VALUES (1,'PUBLICO EN GENERAL','XAXX010101000','45079','A',0,0)")
            Leer("IF EXISTS (SELECT 1 FROM Predeterminados) UPDATE Predeterminados SET VENTAS = @p0, CONSUMO = @p0 " &
                 "ELSE INSERT INTO Predeterminados (VENTAS, CONSUMO, idCliente) SELECT @p0, @p0, MIN(idCliente) FROM Cliente WHERE RFC = 'XAXX010101000' AND UPPER(Nombre) = 'PUBLICO EN GENERAL'", d.idProducto)
            Leer("IF NOT EXISTS (SELECT 1 FROM CatalogoUsoCFDi WHERE ClaveUsoCFDi = 'P01') INSERT INTO CatalogoUsoCFDi (ClaveUsoCFDi, UsoCFDi, PersonaMoral) VALUES ('P01','Por definir','1')")
            Dim idNota As Integer
            Using frm As frmFactura33 = NuevaFactura(nota, 2, 100)
                Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
                idNota = CInt(frm.txtidFactura.Text)
            End Using
            Using frm As New frmFactura33
                frm.Show()
                Application.DoEvents()
                Mensajes(Sub() Manejador(frm, "frmFactura_KeyUp", New KeyEventArgs(teclas)), boton:="-", enDialogo:=Sub(f)
                                                                                                                                      Dim lista As frmConvertirFacturaGlobal33 = CType(f, frmConvertirFacturaGlobal33) ' or its consumption subclass
                                                                                                                                      lista.chkDesglosaIVA.Checked = True
                                                                                                                                      lista.dgDocumentos.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("id").Value) = idNota).Cells("Seleccionar").Value = True
                                                                                                                                      lista.btnAceptar.PerformClick()
                                                                                                                                  End Sub)
                Assert.Equal(If(rfc, d.RFC), frm.txtCodigoCliente.Text)
                frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
                frm.cbUsoCfdi.SelectedValue = "P01"
                frm.cbFormaPago.SelectedValue = "01"
                frm.cbMetodoPago.SelectedValue = "PUE"
                Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
                Dim idFactura As Integer = CInt(frm.txtidFactura.Text)
                ' One line per VAT rate, the note's folio as its identifier, with the note's total.
                Assert.Equal({CStr(esGlobal), "232.00"}, {CStr(Leer("SELECT CAST(isnull(esFacturaGlobal,0) AS int) FROM Facturas WHERE idFactura = @p0", idFactura)), Format(CDec(Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)), "0.00")})
                Assert.Equal("1", CStr(Leer("SELECT IdentificadorProducto FROM FacturasDetalle WHERE idFactura = @p0", idFactura)))
                Assert.Equal("1", CStr(Leer("SELECT CAST(facturado AS int) FROM Facturas WHERE idFactura = @p0", idNota)))
            End Using
        Finally
            ContaConfiguracion.ModuloRestaurante = restaurante
        End Try
    End Sub

    <Fact>
    Public Sub CarrierDataOfATransferIsTakenOnceTheTransferIsSaved()
        Dim d As Datos = Sembrar()
        d.idTipoDocumento = Id("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0,'traslado',1)", "TRASLADO " & d.Identificador)
        Leer("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1,@p0,'T',1,0,'A')", d.idTipoDocumento)
        Leer("IF NOT EXISTS (SELECT 1 FROM CatalogoUsoCFDi WHERE ClaveUsoCFDi = 'P01') INSERT INTO CatalogoUsoCFDi (ClaveUsoCFDi, UsoCFDi, PersonaMoral) VALUES ('P01','Por definir','1')")
        Using frm As frmFactura33 = Encabezado(d)
            frm.txtCantidad.Text = "1"
            frm.txtPrecio.Text = "100"
            Assert.Empty(Mensajes(Sub() frm.btnAgregar.PerformClick()))
            Assert.True(frm.btnOtrosDatos.Visible)
            Dim textos As New List(Of String)
            Dim carta As Action(Of Form) = Sub(f)
                                               Dim c As frmCartaPorteDetalle33 = CType(f, frmCartaPorteDetalle33)
                                               c.txtRemitente.Text = "EMPRESA"
                                               c.txtConductor.Text = "Juan Chofer"
                                               c.txtPlacas.Text = "JAL-123"
                                               textos.AddRange(Mensajes(Sub() c.btnGuardar.PerformClick()))
                                           End Sub
            Mensajes(Sub() frm.btnOtrosDatos.PerformClick(), boton:="-", enDialogo:=carta)
            Assert.Equal({"Debe guardar el traslado antes de capturar la carta porte."}, textos)
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Mensajes(Sub() frm.btnOtrosDatos.PerformClick(), boton:="-", enDialogo:=carta)
            Assert.Equal({"Juan Chofer", "JAL-123"}, {CStr(Leer("SELECT Conductor FROM FacturasCartaPorte WHERE idFactura = @p0", CInt(frm.txtidFactura.Text))), CStr(Leer("SELECT Placas FROM FacturasCartaPorte WHERE idFactura = @p0", CInt(frm.txtidFactura.Text)))})
        End Using
    End Sub

    <Fact>
    Public Sub InvoiceDetailOpensFromTheCommissionsToPay()
        Dim d As Datos = Sembrar()
        Dim idFactura As Integer
        Using frm As frmFactura33 = NuevaFactura(d, 2, 100)
            Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
            idFactura = CInt(frm.txtidFactura.Text)
        End Using
        Dim idVendedor As Integer = Id("INSERT INTO Comisionista (idEmpresa, Nombre, Estatus) VALUES (1, @p0, 'A')", "Vendedor " & d.Identificador)
        Leer("INSERT INTO FacturaComisionista (idfactura, idComisionista, MontoOriginal, MontoBase, PorcentajeComision, ImporteComision, idUsuario, Fecha, Estatus, Nivel) VALUES (@p0, @p1, 232, 200, 10, 20, @p2, GETDATE(), 'A', '1')", idFactura, idVendedor, idUsuario)
        Using rep As New frmReporteComisionesPorPagar
            rep.Show()
            Application.DoEvents()
            rep.cbComisionista.SelectedValue = idVendedor
            rep.btnBuscar.PerformClick()
            Dim fila As Integer = rep.dgFacturas.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("idFactura").Value) = idFactura).Index
            Dim detalle As frmBuscarFacturaDetalle33 = Nothing
            Dim renglones As New List(Of String)
            Mensajes(Sub() Manejador(rep, "dgFacturas_CellContentDoubleClick", New DataGridViewCellEventArgs(1, fila), rep.dgFacturas), boton:="-", enDialogo:=Sub(f)
                                                                                                                                                                   detalle = CType(f, frmBuscarFacturaDetalle33)
                                                                                                                                                                   renglones.AddRange(detalle.dgDetalle.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Identificador").Value) & "x" & CInt(r.Cells("Cantidad").Value)))
                                                                                                                                                               End Sub)
            Assert.Equal({d.Identificador & "x2"}, renglones)
            Assert.Equal("Total: " & Format(232, "c"), detalle.lblTotal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ComplementsAreCapturedAndTheAddendaJoinsTheStampedXml()
        Dim d As Datos = Sembrar()
        Using timbrado As Process = IniciarTimbrado()
            ' The menu opens the invoice's default instance, which the addenda screens read.
            Dim frm As frmFactura33 = jalviTo.My.MyProject.Forms.frmFactura33
            Try
                CertificadoDePrueba()
                Encabezado(d, frm)
                frm.txtCantidad.Text = "1"
                frm.txtPrecio.Text = "100"
                Assert.Empty(Mensajes(Sub() frm.btnAgregar.PerformClick()))
                frm.cbFormaPago.SelectedValue = "01"
                frm.cbMetodoPago.SelectedValue = "PUE"
                Assert.Empty(Mensajes(Sub() frm.btnGuardar.PerformClick()))
                Dim idFactura As Integer = CInt(frm.txtidFactura.Text)
                Complemento(frm, "LinkLabel3", Sub(g)
                                                   Dim ine As frmComplementoINE33 = CType(g, frmComplementoINE33)
                                                   ine.txtTipoProceso.Text = "Ordinario"
                                                   ine.txtTipoComite.Text = "Ejecutivo Nacional"
                                                   ine.btnGuardar.PerformClick()
                                               End Sub)
                Assert.Equal("Ejecutivo Nacional", Leer("SELECT TipoComite FROM FacturasComplementoINE WHERE idFactura = @p0", idFactura))
                Dim textos As New List(Of String)
                Complemento(frm, "LinkLabel4", Sub(g)
                                                   Dim leyendas As frmComplementoLeyendasFiscales33 = CType(g, frmComplementoLeyendasFiscales33)
                                                   leyendas.dgLeyendas.Rows.Add("Art. 1", "Norma 1", "")
                                                   textos = Mensajes(Sub() leyendas.btnGuardar.PerformClick())
                                                   leyendas.dgLeyendas.Rows(0).Cells("TextoLeyenda").Value = "Leyenda de prueba"
                                                   leyendas.btnGuardar.PerformClick()
                                               End Sub)
                Assert.Equal({"Cada leyenda requiere su texto."}, textos)
                Assert.Equal("Leyenda de prueba", Leer("SELECT TextoLeyenda FROM FacturasComplementoLeyendasFiscales WHERE idFactura = @p0", idFactura))
                Complemento(frm, "LinkLabel9", Sub(g)
                                                   CType(g, frmComplementoPagoEnEspecie33).txtCvePIC.Text = "PIC-1"
                                                   CType(g, frmComplementoPagoEnEspecie33).btnGuardar.PerformClick()
                                               End Sub)
                Assert.Equal("PIC-1", frm.DatosComplementoPagoEspecies.CvePIC)

                ' The addenda is written into the stamped XML.
                Mensajes(Sub() frm.btnTimbrar.PerformClick())
                textos = New List(Of String)
                Mensajes(Sub() frm.btnAddendas.PerformClick(), boton:="-", enDialogo:=Sub(f)
                                                                                          Mensajes(Sub() CType(f, frmAddendas33).btnCostco.PerformClick(), boton:="-", enDialogo:=Sub(g)
                                                                                                                                                                                     Dim costco As frmAddendaCostco33 = CType(g, frmAddendaCostco33)
                                                                                                                                                                                     costco.txtNoOrdenCompra.Text = "OC-77"
                                                                                                                                                                                     textos = Mensajes(Sub() costco.btnGuardar.PerformClick())
                                                                                                                                                                                     costco.Close()
                                                                                                                                                                                 End Sub)
                                                                                      End Sub)
                Assert.Single(textos, Function(t) t.StartsWith("Addenda guardada correctamente"))
                Dim xml As New XmlDocument()
                xml.Load(frm.txtRutaXML.Text.Replace("\", "/"))
                Assert.Equal("OC-77", xml.GetElementsByTagName("NoOc")(0).InnerText)
                Assert.Equal("Addenda", xml.GetElementsByTagName("NoOc")(0).ParentNode.ParentNode.LocalName)
                Assert.NotEmpty(xml.GetElementsByTagName("tfd:TimbreFiscalDigital"))
                ' Another customer's addenda replaces it.
                Mensajes(Sub() frm.btnAddendas.PerformClick(), boton:="-", enDialogo:=Sub(f)
                                                                                          Mensajes(Sub() CType(f, frmAddendas33).btnIMSS.PerformClick(), boton:="-", enDialogo:=Sub(g)
                                                                                                                                                                                   CType(g, frmAddendaIMSS33).txtnoProveedor.Text = "P-9"
                                                                                                                                                                                   Mensajes(Sub() CType(g, frmAddendaIMSS33).btnGuardar.PerformClick())
                                                                                                                                                                                   g.Close()
                                                                                                                                                                               End Sub)
                                                                                      End Sub)
                xml.Load(frm.txtRutaXML.Text.Replace("\", "/"))
                Assert.Equal({0, 1}, {xml.GetElementsByTagName("NoOc").Count, xml.GetElementsByTagName("cfdi:Addenda").Count})
                Assert.Equal("P-9", CType(xml.GetElementsByTagName("Proveedor")(0), XmlElement).GetAttribute("noProveedor"))
            Finally
                frm.Close()
                frm.Dispose()
                timbrado.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheDonationComplementKeepsItsStoredDataWhenASaveFails()
        Dim idFactura As Integer = 900000 + New Random().Next(99999)
        Leer("INSERT INTO FacturasComplementoDonatarias (idFactura, NumeroAutorizacion, fechaAutorizacion, leyenda) VALUES (@p0, 'AUT-1', '20200115', 'Donativo')", idFactura)
        Using frm As New frmComplementoDonativo33(CStr(idFactura))
            frm.Show()
            Application.DoEvents()
            Assert.Equal("AUT-1", frm.txtNumeroAutorizacion.Text)
            ' A save with the authorization date cleared fails, and the stored row stays.
            frm.txtFechaAutorizacion.Text = ""
            frm.txtNumeroAutorizacion.Text = "AUT-2"
            Assert.Single(Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Assert.Equal("AUT-1", Leer("SELECT NumeroAutorizacion FROM FacturasComplementoDonatarias WHERE idFactura = @p0", idFactura))
    End Sub

    ''' <summary>Opens one complement from the invoice's Complementos screen (its link) and runs enPantalla on it.</summary>
    Friend Shared Sub Complemento(ByVal frm As frmFactura33, ByVal enlace As String, ByVal enPantalla As Action(Of Form))
        Mensajes(Sub() frm.btnComplementos.PerformClick(), boton:="-", enDialogo:=Sub(f)
                                                                                      Dim liga As LinkLabel = CType(f.GetType().GetField("_" & enlace, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), LinkLabel)
                                                                                      Mensajes(Sub() Manejador(f, enlace & "_LinkClicked", New LinkLabelLinkClickedEventArgs(New LinkLabel.Link()), liga), boton:="-", enDialogo:=enPantalla)
                                                                                  End Sub)
    End Sub

    ' ---- data, servers and dialogs ----

    Friend Class Datos
        Public idTipoDocumento, idProducto As Integer
        Public RFC, Identificador As String
    End Class

    Friend Function Leer(ByVal sql As String, ParamArray valores As Object()) As Object
        Return programa.Valor(sql, valores.Select(Function(v, i) New SqlParameter("@p" & i, v)).ToArray())
    End Function

    Private Function Id(ByVal sql As String, ParamArray valores As Object()) As Integer
        Return CInt(Leer(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", valores))
    End Function

    ''' <summary>The SAT catalog rows a new install lacks, made once; then this test's document type, client and product.</summary>
    Friend Function Sembrar() As Datos
        Leer("IF NOT EXISTS (SELECT 1 FROM CONTA_Configuracion WHERE idEmpresa = 1) INSERT INTO CONTA_Configuracion (idEmpresa, CantidadCaracteresBusqueda, PermiteVentaNegativos, SumarProductosIguales, MostrarPreciosConImpuestos) VALUES (1,'3','0','1','0')")
        Leer("IF NOT EXISTS (SELECT 1 FROM EmpresaImpuestos WHERE idEmpresa = 1) INSERT INTO EmpresaImpuestos (idEmpresa, IVA) VALUES (1, 16)")
        Leer("IF NOT EXISTS (SELECT 1 FROM FormaPago33 WHERE ClaveFormaPago = '01') INSERT INTO FormaPago33 (ClaveFormaPago, FormaPago) VALUES ('01','Efectivo')")
        Leer("IF NOT EXISTS (SELECT 1 FROM FormaPago33 WHERE ClaveFormaPago = '99') INSERT INTO FormaPago33 (ClaveFormaPago, FormaPago) VALUES ('99','Por definir')")
        Leer("IF NOT EXISTS (SELECT 1 FROM MetodoPago33 WHERE ClaveMetodoPago = 'PUE') INSERT INTO MetodoPago33 (ClaveMetodoPago, MetodoPago) VALUES ('PUE','Pago en una sola exhibición')")
        Leer("IF NOT EXISTS (SELECT 1 FROM MetodoPago33 WHERE ClaveMetodoPago = 'PPD') INSERT INTO MetodoPago33 (ClaveMetodoPago, MetodoPago) VALUES ('PPD','Pago en parcialidades o diferido')")
        Leer("IF NOT EXISTS (SELECT 1 FROM CatalogoUsoCFDi WHERE ClaveUsoCFDi = 'G03') INSERT INTO CatalogoUsoCFDi (ClaveUsoCFDi, UsoCFDi, PersonaMoral) VALUES ('G03','Gastos en general','1')")
        Leer("IF NOT EXISTS (SELECT 1 FROM CondicionesPago WHERE CondicionesPago = 'CONTADO') INSERT INTO CondicionesPago (CondicionesPago) VALUES ('CONTADO')")
        Leer("IF NOT EXISTS (SELECT 1 FROM UnidadMedida WHERE ClaveUnidadMedida = 'H87') INSERT INTO UnidadMedida (UnidadMedida, ClaveUnidadMedida) VALUES ('Pieza','H87')")
        Leer("UPDATE UnidadMedida SET Estatus = 'A' WHERE ClaveUnidadMedida = 'H87'")
        ' An absolute files folder: Mono's File.Exists misses a relative path written with backslashes.
        Leer("UPDATE Empresa SET ClaveRegimenFiscal = '601', CodigoPostal = '45079', RutaArchivos = @p0 WHERE idEmpresa = 1", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ArchivosXML") & "/")
        fnDatosEmpresa(1)
        Dim n As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim d As New Datos
        d.RFC = "F" & Chr(65 + CInt("&H" & n.Substring(0, 2)) Mod 26) & Chr(65 + CInt("&H" & n.Substring(2, 2)) Mod 26) & "010101" & n.Substring(4, 3)
        d.Identificador = "FAC" & n
        d.idTipoDocumento = Id("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0,'ingreso',1)", "FACTURA " & n)
        Leer("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1,@p0,'F',1,0,'A')", d.idTipoDocumento)
        Id("INSERT INTO Cliente (idEmpresa, Nombre, RFC, CodigoPostal, Estatus, DiasCredito, LimiteCredito) VALUES (1,@p0,@p1,'45079','A',0,0)", "Cliente " & n, d.RFC)
        Dim unidad As Integer = CInt(Leer("SELECT MIN(idUnidadMedida) FROM UnidadMedida WHERE ClaveUnidadMedida = 'H87'"))
        Dim familia As Integer = Id("INSERT INTO TipoProducto (Descripcion, TipoProducto, idEmpresa) VALUES (@p0,@p0,1)", "Familia " & n)
        d.idProducto = Id("INSERT INTO Productos (idEmpresa, Producto, Identificador, Precio, PrecioCompra, Existencia, Maximo, Minimo, idUnidadMedida, AplicaIVA, Estatus, ClaveProdServ, idTipoProducto, Modelo) VALUES (1,@p0,@p1,100,50,1000,0,0,@p2,1,'A','01010101',@p3,'')",
                          "Servicio " & n, d.Identificador, unidad, familia)
        Return d
    End Function

    ''' <summary>A throwaway CSD as the SAT issues it (DER .cer, PKCS#8 encrypted DER .key), saved through frmEmpresaCertificado.</summary>
    Friend Sub CertificadoDePrueba()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "jalvito-csd-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Dim cer As String = Path.Combine(carpeta, "csd.cer"), key As String = Path.Combine(carpeta, "csd.key")
        Openssl(carpeta, "req -x509 -newkey rsa:2048 -nodes -keyout llave.pem -out cert.pem -days 30 -subj /CN=EMPRESA/x500UniqueIdentifier=AAA010101AAA -set_serial 0x3330303031303030303030333030303233373038")
        Openssl(carpeta, "x509 -in cert.pem -outform DER -out """ & cer & """")
        Openssl(carpeta, "pkcs8 -topk8 -in llave.pem -outform DER -v2 des3 -passout pass:12345678a -out """ & key & """")
        Using frm As New frmEmpresaCertificado
            frm.Show()
            Application.DoEvents()
            frm.txtRutaCertificado.Text = cer
            frm.txtRutaLlavePrivada.Text = key
            frm.txtContrasena.Text = "12345678a"
            Assert.Equal({"Certificado guardado."}, Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
    End Sub

    Private Shared Sub Openssl(ByVal carpeta As String, ByVal argumentos As String)
        Using p As Process = Process.Start(New ProcessStartInfo("openssl", argumentos) With {.WorkingDirectory = carpeta, .UseShellExecute = False, .RedirectStandardError = True})
            Dim err As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            Assert.True(p.ExitCode = 0, err)
        End Using
    End Sub

    ''' <summary>Starts the stamping stand-in, points the program at it and, as the test's own purchase, gives the company stamps.</summary>
    Friend Function IniciarTimbrado() As Process
        Dim puerto As Integer = Programa.PuertoLibre()
        Dim dll As String = GetType(FacturacionTests).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().First(Function(a) a.Key = "TimbradoStandIn").Value
        Dim servidor As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {puerto} ""{Path.Combine(Path.GetTempPath(), "jalvito-timbrado-" & Guid.NewGuid().ToString("N"))}""") With {.UseShellExecute = False})
        Programa.EsperarPuerto(puerto, servidor)
        Dim ajustes = jalviTo.My.MySettings.Default
        ajustes("jalviTo_com_talbezo_timbradodcs_FacturacionRALNEZO") = $"http://127.0.0.1:{puerto}/FacturacionRALNEZO.asmx"
        ajustes("jalviTo_com_talbezo_timbradodcs_WSTimbre_ws_generatemd") = $"http://127.0.0.1:{puerto}/WSTimbre.asmx"
        ajustes("jalviTo_com_talbezo_timbradodcs_WSCancelacion_ws_effectcancelation") = $"http://127.0.0.1:{puerto}/WSCancelacion.asmx"
        ajustes("ConsultaCFDIService") = $"http://127.0.0.1:{puerto}/ConsultaCFDIService.svc"
        Dim proveedor As Object = Activator.CreateInstance(GetType(frmFactura33).Assembly.GetType("jalviTo.com.talbezo.timbradodcs.FacturacionRALNEZO"))
        Dim cuenta As Integer = proveedor.Syberia_Timbres_Registrar("u", "c", 1, DatosEmpresa.RFC, "DEMO", "45079", "45079", "10", Format(Now, "yyyy-MM-dd"))
        ActualizaidSYBERIA(CStr(cuenta))
        Leer("INSERT INTO EmpresaTimbres (idEmpresa, FechaCompra, Referencia, Estatus) VALUES (1, GETDATE(), 'prueba', 'A')")
        fnDatosEmpresa(1)
        ' The program's folder ends with its separator when it runs as jalviTo.exe; the test host's does not.
        RutaAplicacion = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
        Return servidor
    End Function

    ''' <summary>An invoice of the test's type for its client with one line, filled as a user does, not yet saved.</summary>
    Friend Function NuevaFactura(ByVal d As Datos, ByVal cantidad As Integer, ByVal precio As Decimal) As frmFactura33
        Dim frm As frmFactura33 = Encabezado(d)
        Assert.Empty(Mensajes(Sub()
                                  frm.txtCantidad.Text = CStr(cantidad)
                                  frm.txtPrecio.Text = CStr(precio)
                                  frm.btnAgregar.PerformClick()
                              End Sub))
        frm.cbFormaPago.SelectedValue = "01"
        frm.cbMetodoPago.SelectedValue = "PUE"
        Return frm
    End Function

    ''' <summary>A new invoice open with the test's type, client and product chosen, as a user picks them from the lists.</summary>
    Friend Function Encabezado(ByVal d As Datos, Optional ByVal frm As frmFactura33 = Nothing) As frmFactura33
        If frm Is Nothing Then frm = New frmFactura33
        frm.Show()
        Application.DoEvents()
        Assert.Empty(Mensajes(Sub()
                                  frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                                  Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
                                  frm.txtCodigoCliente.Text = d.RFC
                                  Manejador(frm, "dgClientes_CellContentClick", New DataGridViewCellEventArgs(0, 0), frm.dgClientes)
                                  frm.cbUsoCfdi.SelectedValue = "G03"
                                  frm.txtIdentificador.Text = d.Identificador
                                  Manejador(frm, "dgProductos_CellContentClick", New DataGridViewCellEventArgs(0, 0), frm.dgProductos)
                              End Sub))
        Return frm
    End Function

    ''' <summary>Runs a form's own handler for a user's action on one of its controls.</summary>
    Friend Shared Sub Manejador(ByVal frm As Form, ByVal nombre As String, ByVal e As EventArgs, Optional ByVal control As Object = Nothing)
        frm.GetType().GetMethod(nombre, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(frm, {If(control, frm), e})
    End Sub

    ''' <summary>Runs an action and returns the texts of the message boxes it shows (closing them, or pressing the button given);
    ''' an input box gets the answer given, another dialog is handed to enDialogo, then closed.</summary>
    Friend Shared Function Mensajes(ByVal action As Action, Optional ByVal boton As String = Nothing, Optional ByVal respuesta As String = Nothing, Optional ByVal enDialogo As Action(Of Form) = Nothing) As List(Of String)
        Dim textos As New List(Of String)
        Dim antes As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If antes.Contains(f) OrElse Not f.Modal Then Continue For
                                       antes.Add(f)
                                       Dim campo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If campo Is Nothing AndAlso enDialogo IsNot Nothing Then enDialogo(f)
                                       textos.Add(If(campo Is Nothing, f.Text, CStr(campo.GetValue(f))))
                                       Dim caja As TextBox = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                                       If respuesta IsNot Nothing AndAlso caja IsNot Nothing Then
                                           caja.Text = respuesta
                                           CType(f.AcceptButton, Button).PerformClick()
                                           Continue For
                                       End If
                                       Dim b As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = boton)
                                       If b IsNot Nothing Then b.PerformClick() Else f.Close()
                                   Next
                               End Sub
            t.Start()
            action()
            t.Stop()
        End Using
        Return textos
    End Function

End Class
