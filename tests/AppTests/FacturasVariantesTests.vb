Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports jalviTo
Imports Xunit

''' <summary>
''' The invoice variants: the invoice screens built on the core invoice, driven through their forms
''' with the core tests' catalog rows, client and product; stamping and mail go through the stand-ins.
''' </summary>
<Collection("Programa")>
Public Class FacturasVariantesTests
    Implements IDisposable

    Private ReadOnly fac As FacturacionTests

    Public Sub New(ByVal programa As Programa)
        fac = New FacturacionTests(programa)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        fac.Dispose()
    End Sub

    <Fact>
    Public Sub SplitInvoiceTakesItsClientFromTheCatalogSavesWithTheNextFolioAndIsStamped()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        ConServidores(Sub(correo)
                          Using frm As New frmDividirFactura33
                              frm.Show()
                              Application.DoEvents()
                              frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                              FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
                              ' No line is taken before the client is chosen.
                              Assert.Equal({"Información incompleta en los datos de la factura."}, FacturacionTests.Mensajes(Sub() frm.btnAgregar.PerformClick()))
                              frm.txtCodigoCliente.Text = d.RFC
                              ' The client is picked in the catalog that Buscar cliente opens: search by the RFC, click its row.
                              FacturacionTests.Mensajes(Sub() frm.btnBuscarCliente.PerformClick(), enDialogo:=Sub(f)
                                                                                                                 Dim catalogo As frmClientes = CType(f, frmClientes)
                                                                                                                 catalogo.btnBuscar.PerformClick()
                                                                                                                 FacturacionTests.Manejador(catalogo, "dgClientes_CellClick", New DataGridViewCellEventArgs(1, 0), catalogo.dgClientes)
                                                                                                             End Sub)
                              frm.cbUsoCfdi.SelectedValue = "G03"
                              frm.txtIdentificador.Text = d.Identificador
                              frm.txtCantidad.Text = "3"
                              frm.txtIVA.Text = "16"
                              Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnAgregar.PerformClick()))
                              frm.cbFormaPago.SelectedValue = "01"
                              frm.cbMetodoPago.SelectedValue = "PUE"
                              Assert.Equal({"Guardado correctamente."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
                              Dim idFactura As Integer = CInt(frm.txtidFactura.Text)
                              ' The product's price (100) is taken when its line is added: 3 x 100 plus 16% VAT.
                              Assert.Equal(348D, CDec(fac.Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)))
                              Assert.Equal(1, CInt(fac.Leer("SELECT Folio FROM Facturas WHERE idFactura = @p0", idFactura)))
                              Assert.Equal(1, CInt(fac.Leer("SELECT UltimoFolioUsado FROM EmpresaFolios WHERE idTipoDocumento = @p0", d.idTipoDocumento)))
                              Assert.Equal(d.Identificador, fac.Leer("SELECT IdentificadorProducto FROM FacturasDetalle WHERE idFactura = @p0", idFactura))
                              ' Stamped through the stand-in; stamping prints the PDF beside the XML.
                              FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick())
                              Timbrada(frm.txtRutaXML.Text, idFactura)
                              Assert.True(File.Exists(frm.txtRutaXML.Text.Replace(".xml", ".pdf").Replace("\", "/")))
                          End Using
                      End Sub)
    End Sub

    <Fact>
    Public Sub CustomsInvoiceIsSavedStampedPrintedAndMailed()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        ConServidores(Sub(correo)
                          Using frm As New frmFacturaAduana33
                              frm.Show()
                              Application.DoEvents()
                              Assert.Empty(FacturacionTests.Mensajes(Sub() Llenar(frm, d, 2)))
                              Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
                              Dim idFactura As Integer = CInt(frm.txtidFactura.Text)
                              Assert.Equal(232D, CDec(fac.Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)))
                              ' Saved in the type's one series, F, though its list is hidden.
                              Assert.Equal("F", fac.Leer("SELECT Serie FROM Facturas WHERE idFactura = @p0", idFactura))
                              ' The customs data (traffic, customs entry, goods, expenses) from the Aduana button.
                              FacturacionTests.Mensajes(Sub() frm.btnAduana.PerformClick(), enDialogo:=Sub(f)
                                                                                                        Dim aduana As frmAduanaDetalle33 = CType(f, frmAduanaDetalle33)
                                                                                                        aduana.txtTrafico.Text = "T-1"
                                                                                                        aduana.txtPedimento.Text = "24 47 3807 4001234"
                                                                                                        aduana.txtFechaPedimento.Text = Format(Today, "dd/MM/yyyy")
                                                                                                        aduana.txtMercancia.Text = "Refacciones"
                                                                                                        aduana.txtImporteTotal.Text = "1500"
                                                                                                        Assert.Equal({"Correcto!"}, FacturacionTests.Mensajes(Sub() aduana.btnGuardar.PerformClick()))
                                                                                                    End Sub)
                              Assert.Equal("24 47 3807 4001234", fac.Leer("SELECT Pedimento FROM FacturasAduanaDetalle WHERE idFactura = @p0", idFactura))
                              ' The closed dialog is left to the finalizer: bring it on around the stamping.
                              GC.Collect()
                              GC.WaitForPendingFinalizers()
                              FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick())
                              GC.Collect()
                              GC.WaitForPendingFinalizers()
                              Timbrada(frm.txtRutaXML.Text, idFactura)
                              Dim pdf As String = frm.txtRutaXML.Text.Replace(".xml", ".pdf").Replace("\", "/")
                              File.Delete(pdf)
                              FacturacionTests.Mensajes(Sub() frm.btnImprimir.PerformClick())
                              Assert.True(File.Exists(pdf))
                              Enviar(frm.btnMail, "aduana@correo.example")
                              Assert.Contains("aduana@correo.example", File.ReadAllText(Directory.GetFiles(correo, "*.eml").Single()))
                              ' A new document, then the saved one found again through Buscar.
                              frm.btnLimpiar.PerformClick()
                              Assert.Equal("", frm.txtidFactura.Text)
                              FacturacionTests.Mensajes(Sub() frm.btnBuscar.PerformClick(), enDialogo:=Sub(f)
                                                                                                       Dim buscar As frmBuscarFacturaAduana33 = CType(f, frmBuscarFacturaAduana33)
                                                                                                       buscar.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                                                                                                       buscar.btnBuscar.PerformClick()
                                                                                                       buscar.btnAceptar.PerformClick()
                                                                                                   End Sub)
                              Assert.Equal(CStr(idFactura), frm.txtidFactura.Text)
                              Assert.Equal("TIMBRADA", frm.lblEstatus.Text)
                              Assert.Equal(Format(232, "c"), frm.txtTotal.Text)
                          End Using
                      End Sub)
    End Sub

    <Fact>
    Public Sub CustomsInvoiceOnCreditWithNoClientAsksForTheClient()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        fac.Leer("IF NOT EXISTS (SELECT 1 FROM CondicionesPago WHERE CondicionesPago = 'CREDITO 30 DIAS') INSERT INTO CondicionesPago (CondicionesPago) VALUES ('CREDITO 30 DIAS')")
        Using frm As New frmFacturaAduana33
            frm.Show()
            Application.DoEvents()
            frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
            FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
            frm.cbUsoCfdi.SelectedValue = "G03"
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbMetodoPago.SelectedValue = "PUE"
            frm.cbCondicionesPago.SelectedIndex = frm.cbCondicionesPago.FindStringExact("CREDITO 30 DIAS")
            Assert.Equal({"Debe seleccionar el cliente."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub RestaurantInvoiceIsSavedStampedMailedCancelledAndReplaced()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        ConServidores(Sub(correo)
                          Dim idFactura As Integer
                          Using frm As New frmFacturaRestaurant33
                              frm.Show()
                              Application.DoEvents()
                              Assert.Empty(FacturacionTests.Mensajes(Sub() Llenar(frm, d, 2)))
                              Assert.Equal({"Guardado correctamente."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
                              idFactura = CInt(frm.txtidFactura.Text)
                              ' 2 x 100 plus 16% VAT.
                              Assert.Equal(232D, CDec(fac.Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)))
                              Assert.Equal("F", fac.Leer("SELECT Serie FROM Facturas WHERE idFactura = @p0", idFactura))
                              ' Stamping prints the PDF beside the XML.
                              FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick())
                              Timbrada(frm.txtRutaXML.Text, idFactura)
                              Assert.True(File.Exists(frm.txtRutaXML.Text.Replace(".xml", ".pdf").Replace("\", "/")))
                              Enviar(frm.btnMail, "restaurante@correo.example")
                              Assert.Contains("restaurante@correo.example", File.ReadAllText(Directory.GetFiles(correo, "*.eml").Single()))
                          End Using
                          ' Found again from Buscar in a new screen, then cancelled with a reason through the stand-in.
                          Dim cancela As String = DatosUsuario.CancelarFacturas
                          DatosUsuario.CancelarFacturas = "1"
                          Using frm As New frmFacturaRestaurant33
                              frm.Show()
                              Application.DoEvents()
                              FacturacionTests.Mensajes(Sub() frm.btnBuscar.PerformClick(), enDialogo:=Sub(f)
                                                                                                       Dim buscar As frmBuscarFacturaAduana33 = CType(f, frmBuscarFacturaAduana33)
                                                                                                       buscar.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                                                                                                       buscar.btnBuscar.PerformClick()
                                                                                                       buscar.btnAceptar.PerformClick()
                                                                                                   End Sub)
                              Assert.Equal(CStr(idFactura), frm.txtidFactura.Text)
                              Assert.Equal(1, frm.dgDetalle.Rows.Count)
                              Assert.Equal(CStr(fac.Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", idFactura)), frm.txtUUID.Text)
                              Assert.Contains("Factura NO cancelada. Debe escribir un motivo. Reintente.", FacturacionTests.Mensajes(Sub() frm.btnEliminar.PerformClick()))
                              FacturacionTests.Mensajes(Sub() frm.btnEliminar.PerformClick(), respuesta:="Error en el precio")
                              DatosUsuario.CancelarFacturas = cancela
                              Assert.Equal("C", fac.Leer("SELECT Estatus FROM Facturas WHERE idFactura = @p0", idFactura))
                          End Using
                          ' Its replacement (relation 04) on the screen the menu opens: the related CFDI is picked by its UUID and
                          ' goes into the new invoice's XML.
                          fac.Leer("IF NOT EXISTS (SELECT 1 FROM CatalogoTipoRelacion WHERE ClaveTipoRelacion = '04') INSERT INTO CatalogoTipoRelacion (ClaveTipoRelacion, TipoRelacion) VALUES ('04', 'Sustitución de los CFDI previos')")
                          Dim uuid As String = CStr(fac.Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", idFactura))
                          ' An older stamped invoice with the same folio: the pick must keep the row clicked, not the first one of the folio.
                          fac.Leer("INSERT INTO Facturas (idEmpresa, idTipoDocumento, Folio, Fecha, UUID, Estatus, Total) VALUES (1, @p0, 1, '20200101', @p1, 'A', 1)", d.idTipoDocumento, Guid.NewGuid().ToString().ToUpper())
                          Dim nueva As frmFacturaRestaurant33 = jalviTo.My.MyProject.Forms.frmFacturaRestaurant33
                          Try
                              nueva.Show()
                              Application.DoEvents()
                              Assert.Empty(FacturacionTests.Mensajes(Sub() Llenar(nueva, d, 2)))
                              FacturacionTests.Mensajes(Sub() nueva.btnCFDiRelacionados.PerformClick(), enDialogo:=Sub(f)
                                                                                                                   Dim rel As frmCFDiRelacionadosRestaurant33 = CType(f, frmCFDiRelacionadosRestaurant33)
                                                                                                                   rel.cbTipoRelacion.SelectedValue = "04"
                                                                                                                   rel.txtFolio.Text = uuid
                                                                                                                   FacturacionTests.Manejador(rel, "dgFacturas_CellContentClick", New DataGridViewCellEventArgs(0, 0), rel.dgFacturas)
                                                                                                                   rel.btnAgregar.PerformClick()
                                                                                                                   rel.btnGuardar.PerformClick()
                                                                                                               End Sub)
                              Assert.Equal({"Guardado correctamente."}, FacturacionTests.Mensajes(Sub() nueva.btnGuardar.PerformClick()))
                              Assert.Equal(1, CInt(fac.Leer("SELECT COUNT(*) FROM FacturasCFDiRelacionados WHERE idFactura = @p0 AND UUID = @p1", CInt(nueva.txtidFactura.Text), uuid)))
                              FacturacionTests.Mensajes(Sub() nueva.btnTimbrar.PerformClick())
                              Dim xml As New XmlDocument()
                              xml.LoadXml(File.ReadAllText(nueva.txtRutaXML.Text))
                              Assert.Equal("04", CType(xml.GetElementsByTagName("cfdi:CfdiRelacionados")(0), XmlElement).GetAttribute("TipoRelacion"))
                              Assert.Contains(uuid, xml.GetElementsByTagName("cfdi:CfdiRelacionado").Cast(Of XmlElement)().Select(Function(x) x.GetAttribute("UUID")))
                          Finally
                              nueva.Close()
                          End Try
                      End Sub)
    End Sub

    <Fact>
    Public Sub ClickOnARowHeaderOfTheRestaurantLinesLeavesThemReadOnly()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Using frm As New frmFacturaRestaurant33
            frm.Show()
            Application.DoEvents()
            Assert.Empty(FacturacionTests.Mensajes(Sub() Llenar(frm, d, 1)))
            Assert.Empty(FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(frm, "dgDetalle_CellClick", New DataGridViewCellEventArgs(-1, 0), frm.dgDetalle)))
            Assert.True(frm.dgDetalle.ReadOnly)
        End Using
    End Sub

    <Fact>
    Public Sub ConstructionEstimateWithConceptsSignaturesAndPartialServicesIsSavedStampedAndPrinted()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Dim n As String = d.Identificador.Substring(3)
        ConServidores(Sub(correo)
                          Using frm As New frmFacturaConstConDetalle33
                              frm.Show()
                              Application.DoEvents()
                              ' The six signatures the estimates print, from the form's Firmas button.
                              FacturacionTests.Mensajes(Sub() frm.RadButton1.PerformClick(), enDialogo:=Sub(f)
                                                                                                             f.Controls("txtNombreUno").Text = "Ing. " & n
                                                                                                             f.Controls("txtCargoUno").Text = "Residente"
                                                                                                             Assert.Equal({"Guardado correctamente."}, FacturacionTests.Mensajes(Sub() CType(f, frmFacturaConstFirmas33).btnGuardar.PerformClick()))
                                                                                                         End Sub)
                              Assert.Equal("Ing. " & n, fac.Leer("SELECT NombreUno FROM FacturasConstFirmas WHERE idEmpresa = 1"))
                              Assert.Empty(FacturacionTests.Mensajes(Sub()
                                                                         frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                                                                         FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
                                                                         frm.txtCodigoCliente.Text = d.RFC
                                                                         FacturacionTests.Manejador(frm, "dgClientes_CellContentClick", New DataGridViewCellEventArgs(0, 0), frm.dgClientes)
                                                                         frm.cbUsoCfdi.SelectedValue = "G03"
                                                                         frm.cbFormaPago.SelectedValue = "01"
                                                                         frm.cbMetodoPago.SelectedValue = "PUE"
                                                                     End Sub))
                              frm.txtDescripcion.Text = "Estimación 1 obra " & n
                              frm.txtClaveProdServ.Text = "72141000"
                              frm.txtSubTotalSinDescuento.Text = "1000"
                              frm.txtIVA.Text = "16"
                              FacturacionTests.Manejador(frm, "txtSubTotalSinDescuento_Leave", EventArgs.Empty)
                              ' A concept not in the catalog: Buscar opens the catalog, where it is made; Enter takes it.
                              frm.txtConcepto.Text = "C" & n
                              FacturacionTests.Mensajes(Sub() frm.btnBuscarConcepto.PerformClick(), enDialogo:=Sub(f)
                                                                                                                   f.Controls.Find("txtIdentificadorConcepto", True)(0).Text = "C" & n
                                                                                                                   f.Controls.Find("txtDescripcion", True)(0).Text = "Cinco al millar"
                                                                                                                   FacturacionTests.Mensajes(Sub() CType(f, frmFacturaConstConceptos).btnGuardar.PerformClick())
                                                                                                               End Sub)
                              FacturacionTests.Manejador(frm, "txtConcepto_KeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)), frm.txtConcepto)
                              frm.txtImporte.Text = "5"
                              frm.chkRetenido.Checked = True
                              frm.txtTasaRetenido.Text = "0.5"
                              Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnAgregarConcepto.PerformClick()))
                              ' 1000 + 16% VAT less the 5 withheld locally.
                              Assert.Equal(1155D, CDec(frm.txtTotalGeneral.Text.Replace("$", "").Replace(",", "")))
                              Assert.Equal({"Guardado correctamente."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
                              Dim idFactura As Integer = CInt(frm.txtidFactura.Text)
                              Assert.Equal(1155D, CDec(fac.Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)))
                              Assert.Equal("F", fac.Leer("SELECT Serie FROM Facturas WHERE idFactura = @p0", idFactura))
                              Assert.Equal("R", fac.Leer("SELECT DescImpLocalTrasladado FROM FacturasDetalle WHERE idFactura = @p0 AND DescripcionProducto = 'Cinco al millar'", idFactura))
                              ' The partial construction services complement, from Complementos.
                              FacturacionTests.Mensajes(Sub() frm.btnComplementos.PerformClick(), enDialogo:=Sub(f)
                                                                                                                 Dim liga As LinkLabel = CType(f, frmComplementos33).LinkLabel2
                                                                                                                 FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(f, "LinkLabel2_LinkClicked", New LinkLabelLinkClickedEventArgs(liga.Links(0)), liga), enDialogo:=Sub(g)
                                                                                                                                                                                                                                                          g.Controls("txtNumPerLicoAut").Text = "LIC-" & n
                                                                                                                                                                                                                                                          g.Controls("txtCalle").Text = "Obra 1"
                                                                                                                                                                                                                                                          CType(g, frmComplementoServParcialesConst33).btnGuardar.PerformClick()
                                                                                                                                                                                                                                                      End Sub)
                                                                                                             End Sub)
                              Assert.Equal("LIC-" & n, fac.Leer("SELECT NumPerLicoAut FROM FacturasComplementoServParcialesConst WHERE idfactura = @p0", idFactura))
                              FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick())
                              Timbrada(frm.txtRutaXML.Text, idFactura)
                              Assert.Contains("implocal:RetencionesLocales", File.ReadAllText(frm.txtRutaXML.Text))
                              Dim pdf As String = frm.txtRutaXML.Text.Replace(".xml", ".pdf").Replace("\", "/")
                              File.Delete(pdf)
                              FacturacionTests.Mensajes(Sub() frm.btnImprimir.PerformClick())
                              Assert.True(File.Exists(pdf))
                              ' The next estimate starts as a copy of this one (Ctrl+F, by its folio) and saves with the next folio.
                              Dim folio As String = frm.txtFolio.Text
                              FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(frm, "frmFacturaConstConDetalle_KeyUp", New KeyEventArgs(Keys.Control Or Keys.F)),
                                                        enDialogo:=Sub(f)
                                                                       Dim precarga As frmPreCargarFacturaConstDetalle33 = CType(f, frmPreCargarFacturaConstDetalle33)
                                                                       precarga.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                                                                       precarga.txtFolioFactura.Text = folio
                                                                       precarga.btnAceptar.PerformClick()
                                                                   End Sub)
                              Assert.Equal("Estimación 1 obra " & n, frm.txtDescripcion.Text)
                              Assert.Equal(1, frm.dgDetalle.Rows.Count)
                              Assert.Equal({"Guardado correctamente."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
                              Assert.Equal(CInt(folio) + 1, CInt(frm.txtFolio.Text))
                              Assert.Equal(1155D, CDec(fac.Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", CInt(frm.txtidFactura.Text))))
                          End Using
                      End Sub)
    End Sub

    <Fact>
    Public Sub TemplateWithItsLinesIsLoadedIntoABulkInvoiceForTheClientsOfASheetAndStamped()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Dim n As String = d.Identificador.Substring(3)
        fac.Leer("UPDATE Cliente SET CodigoCliente = @p0, Email = 'masiva@correo.example' WHERE RFC = @p1", "K" & n, d.RFC)
        ' The template: header in frmPlantillaFacturas, its lines in the detail its grid button opens.
        Using frm As New frmPlantillaFacturas
            frm.Show()
            Application.DoEvents()
            frm.txtNombrePlantillaFactura.Text = "Renta " & n
            frm.cbEstatus.SelectedValue = "A"
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbMetodoPago.SelectedValue = "PUE"
            frm.cbUsoCfdi.SelectedValue = "G03"
            frm.cbCondicionesPago.SelectedIndex = frm.cbCondicionesPago.Items.Count - 1
            Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.txtNombrePlantillaFactura.Text = "Renta " & n
            frm.btnBuscar.PerformClick()
            Assert.Equal(1, frm.dgPlantillaFactura.Rows.Count)
            Dim boton As Integer = frm.dgPlantillaFactura.Columns("clBtnDetalle").Index
            frm.dgPlantillaFactura.Rows(0).Selected = True
            FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(frm, "dgNomina_CellContentClick", New DataGridViewCellEventArgs(boton, 0), frm.dgPlantillaFactura),
                                      enDialogo:=Sub(f)
                                                     Dim detalle As frmFacturaPlantillaDetalle = CType(f, frmFacturaPlantillaDetalle)
                                                     detalle.txtIdentificador.Text = d.Identificador
                                                     detalle.txtCantidad.Text = "3"
                                                     detalle.btnAgregar.PerformClick()
                                                     Assert.Equal({"Guardado correctamente."}, FacturacionTests.Mensajes(Sub() detalle.btnGuardar.PerformClick()))
                                                 End Sub)
        End Using
        Dim idPlantilla As Integer = CInt(fac.Leer("SELECT idPlantillaFactura FROM PantillaFacturas WHERE NombrePlantillaFactura = @p0", "Renta " & n))
        Assert.Equal(348D, CDec(fac.Leer("SELECT TotalDetalle FROM PlantillaFacturaDetalle WHERE idPlantillaFactura = @p0", idPlantilla)))

        ' The bulk invoice: type, template, the clients of a sheet's Codigo column, saved and stamped.
        Dim libro As String = Path.Combine(Path.GetTempPath(), "clientes-" & n & ".xlsx")
        Using nuevo As New NPOI.XSSF.UserModel.XSSFWorkbook(), archivo As New FileStream(libro, FileMode.Create)
            Dim hoja = nuevo.CreateSheet("Clientes")
            hoja.CreateRow(0).CreateCell(0).SetCellValue("Codigo")
            hoja.CreateRow(1).CreateCell(0).SetCellValue("K" & n)
            nuevo.Write(archivo)
        End Using
        ConServidores(Sub(correo)
                          Using frm As New frmFacturaMasiva
                              frm.Show()
                              Application.DoEvents()
                              frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                              frm.cbPlantillaFactura.SelectedValue = idPlantilla
                              Assert.Equal("$348.00", frm.txtTotal.Text)
                              frm.CargarClientesExcel(libro)
                              Assert.Equal(1, frm.dgDetalle.Rows.Count)
                              ' A batch needs a name.
                              Assert.Equal({"Escriba el nombre del proceso de factura masiva."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
                              frm.txtNombre.Text = "Rentas " & n
                              FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick())
                              Dim idFactura As Integer = CInt(frm.dgDetalle.Rows(0).Cells("clidFactura").Value)
                              Assert.Equal(348D, CDec(fac.Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)))
                              Assert.Equal(1, CInt(fac.Leer("SELECT COUNT(*) FROM FacturaMasivaDetalle WHERE idFacturaMasiva = @p0", CInt(frm.txtidFacturaMasiva.Text))))
                              ' Every row marked (Todos), then stamped.
                              frm.chkTodos.Checked = True
                              FacturacionTests.Manejador(frm, "chkTodos_Click", EventArgs.Empty, frm.chkTodos)
                              FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick())
                              Timbrada(CStr(frm.dgDetalle.Rows(0).Cells("clRutaXML").Value), idFactura)
                              ' The line's and the document's VAT: rate 0.160000 (CFDI 3.3), 16% of 300.
                              Dim xml As New XmlDocument()
                              xml.LoadXml(File.ReadAllText(CStr(frm.dgDetalle.Rows(0).Cells("clRutaXML").Value)))
                              Assert.Equal({"0.160000 48.00", "0.160000 48.00"}, xml.GetElementsByTagName("cfdi:Traslado").Cast(Of XmlElement)().Select(Function(t) t.GetAttribute("TasaOCuota") & " " & t.GetAttribute("Importe")))
                              ' Printed after the printer prompt: one PDF beside each stamped XML.
                              Dim pdf As String = CStr(frm.dgDetalle.Rows(0).Cells("clRutaXML").Value).Replace(".xml", ".pdf").Replace("\", "/")
                              File.Delete(pdf)
                              FacturacionTests.Mensajes(Sub() frm.btnImprimir.PerformClick(), boton:="Yes")
                              Assert.True(File.Exists(pdf))
                              ' One document's PDF, again, from its row header (frmImprimirFacturaMasiva).
                              File.Delete(pdf)
                              Assert.Empty(FacturacionTests.Mensajes(Sub() GetType(DataGridView).GetMethod("OnRowHeaderMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).
                                  Invoke(frm.dgDetalle, {New DataGridViewCellMouseEventArgs(-1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})).Where(Function(m) m <> "frmImprimirFacturaMasiva"))
                              Assert.True(File.Exists(pdf))
                              ' Mail: the stamped row goes to its client, with its XML and PDF.
                              fnDatosEmpresaMail(1)
                              Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnMail.PerformClick()))
                              Assert.Contains("masiva@correo.example", File.ReadAllText(Directory.GetFiles(correo, "*.eml").Single()))
                              ' The batch found again by its name (Buscar) shows each client's invoice with its stamp.
                              frm.btnLimpiar.PerformClick()
                              FacturacionTests.Mensajes(Sub() frm.btnBuscar.PerformClick(), enDialogo:=Sub(f)
                                                                                                       Dim buscar As frmBuscarFacturaMasiva = CType(f, frmBuscarFacturaMasiva)
                                                                                                       buscar.txtNombre.Text = "Rentas " & n
                                                                                                       buscar.btnBuscar.PerformClick()
                                                                                                       buscar.btnAceptar.PerformClick()
                                                                                                   End Sub)
                              Assert.Equal(CStr(fac.Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", idFactura)), CStr(frm.dgDetalle.Rows.Cast(Of DataGridViewRow)().Single().Cells("clUUID").Value))
                          End Using
                      End Sub)
    End Sub

    <Fact>
    Public Sub GasBulkInvoiceTakesEachClientsAmountFromTheSheetAndIsStampedAndPrinted()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Dim n As String = d.Identificador.Substring(3)
        fac.Leer("UPDATE Cliente SET CodigoCliente = @p0 WHERE RFC = @p1", "G" & n, d.RFC)
        Dim idPlantilla As Integer = CInt(fac.Leer("INSERT INTO PantillaFacturas (idEmpresa, NombrePlantillaFactura, Estatus, idFormaPago, idMetodoPago, idUsoCFDi, idCondicionesPago) VALUES (1, @p0, 'A', '01', 'PUE', 'G03', 0); SELECT CAST(SCOPE_IDENTITY() AS int)", "Gas " & n))
        fac.Leer("INSERT INTO PlantillaFacturaDetalle (idPlantillaFactura, idProducto, Cantidad, PrecioInicial, PrecioFinal, PorcentajeDescuentoDetalle, DescuentoDetalle, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, PorcientoIVA, ImporteIVA, TotalDetalle, Observaciones) VALUES (@p0, @p1, 1, 100, 100, 0, 0, 100, 100, 0, 0, 100, '')", idPlantilla, d.idProducto)
        fac.Leer("INSERT INTO PlantillaFacturaDetalle (idPlantillaFactura, idProducto, Cantidad, PrecioInicial, PrecioFinal, PorcentajeDescuentoDetalle, DescuentoDetalle, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, PorcientoIVA, ImporteIVA, TotalDetalle, Observaciones) VALUES (@p0, @p1, 1, 300, 300, 0, 0, 300, 300, 0, 0, 300, '')", idPlantilla, d.idProducto)
        Dim libro As String = Path.Combine(Path.GetTempPath(), "gas-" & n & ".xlsx")
        Using nuevo As New NPOI.XSSF.UserModel.XSSFWorkbook(), archivo As New FileStream(libro, FileMode.Create)
            Dim hoja = nuevo.CreateSheet("Gas")
            Dim encabezado = hoja.CreateRow(0)
            encabezado.CreateCell(0).SetCellValue("Codigo")
            encabezado.CreateCell(1).SetCellValue("Importe")
            Dim fila = hoja.CreateRow(1)
            fila.CreateCell(0).SetCellValue("G" & n)
            fila.CreateCell(1).SetCellValue(450.5)
            nuevo.Write(archivo)
        End Using
        ConServidores(Sub(correo)
                          Using frm As New frmFacturaMasivaGAS
                              frm.Show()
                              Application.DoEvents()
                              frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
                              frm.cbPlantillaFactura.SelectedValue = idPlantilla
                              ' Leer Excel asks for the sheet in the file dialog.
                              FacturacionTests.Mensajes(Sub() frm.btnLeerExcelGAS.PerformClick(), enDialogo:=Sub(f)
                                                                                                                 Dim dialogo As Object = f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
                                                                                                                 Dim campo = Function(nombre As String) GetType(FileDialog).GetField(nombre, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialogo)
                                                                                                                 CType(campo("fileNameComboBox"), ComboBox).Text = libro
                                                                                                                 CType(campo("openSaveButton"), Button).PerformClick()
                                                                                                             End Sub)
                              Assert.Equal("450.50", CStr(frm.dgDetalle.Rows.Cast(Of DataGridViewRow)().Single().Cells("clImporte").Value))
                              frm.txtNombre.Text = "Gas " & n
                              FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick())
                              Dim idFactura As Integer = CInt(frm.dgDetalle.Rows(0).Cells("clidFactura").Value)
                              Assert.Equal(450.5D, CDec(fac.Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)))
                              ' The two template lines share the client's amount by their weight (100 and 300).
                              Assert.Equal(450.5D, CDec(fac.Leer("SELECT SUM(TotalDetalle) FROM FacturasDetalle WHERE idFactura = @p0", idFactura)))
                              ' The template has no payment condition; its CFDI use still reaches the invoice.
                              Assert.Equal("G03", CStr(fac.Leer("SELECT usoCFDi FROM Facturas WHERE idFactura = @p0", idFactura)))
                              frm.chkTodos.Checked = True
                              FacturacionTests.Manejador(frm, "chkTodos_Click", EventArgs.Empty, frm.chkTodos)
                              FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick())
                              Dim xml As String = CStr(frm.dgDetalle.Rows(0).Cells("clRutaXML").Value)
                              Timbrada(xml, idFactura)
                              Dim cfdi As New XmlDocument()
                              cfdi.LoadXml(File.ReadAllText(xml))
                              Assert.Equal({"112.62", "337.88"}, cfdi.GetElementsByTagName("cfdi:Concepto").Cast(Of XmlElement)().Select(Function(c) c.GetAttribute("Importe")))
                              Assert.Equal("450.50", cfdi.DocumentElement.GetAttribute("SubTotal"))
                              Dim pdf As String = xml.Replace(".xml", ".pdf").Replace("\", "/")
                              File.Delete(pdf)
                              FacturacionTests.Mensajes(Sub() frm.btnImprimir.PerformClick())
                              Assert.True(File.Exists(pdf))
                              ' Mail: the stamped row goes to its client, with its XML and PDF.
                              fac.Leer("UPDATE Cliente SET Email = 'gas@correo.example' WHERE RFC = @p0", d.RFC)
                              fnDatosEmpresaMail(1)
                              Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnMail.PerformClick()))
                              Assert.Contains("gas@correo.example", File.ReadAllText(Directory.GetFiles(correo, "*.eml").Single()))
                              ' The batch found again by its name (Buscar) shows each client's invoice with its stamp.
                              frm.btnLimpiar.PerformClick()
                              FacturacionTests.Mensajes(Sub() frm.btnBuscar.PerformClick(), enDialogo:=Sub(f)
                                                                                                       Dim buscar As frmBuscarFacturaMasiva = CType(f, frmBuscarFacturaMasivaGAS)
                                                                                                       buscar.txtNombre.Text = "Gas " & n
                                                                                                       buscar.btnBuscar.PerformClick()
                                                                                                       buscar.btnAceptar.PerformClick()
                                                                                                   End Sub)
                              Assert.Equal(CStr(fac.Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", idFactura)), CStr(frm.dgDetalle.Rows.Cast(Of DataGridViewRow)().Single().Cells("clUUID").Value))
                          End Using
                      End Sub)
    End Sub

    <Fact>
    Public Sub VariantScreensRefuseIncompleteOrRepeatedData()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Dim n As String = d.Identificador.Substring(3)
        ' A restaurant invoice with no lines, an estimate with no amount.
        Using frm As New frmFacturaRestaurant33
            frm.Show()
            Application.DoEvents()
            frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
            FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
            frm.txtCodigoCliente.Text = d.RFC
            FacturacionTests.Manejador(frm, "dgClientes_CellContentClick", New DataGridViewCellEventArgs(0, 0), frm.dgClientes)
            Assert.Equal({"Debe agregar al comprobante al menos un concepto."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Using frm As New frmFacturaConstConDetalle33
            frm.Show()
            Application.DoEvents()
            Assert.Equal({"Información incompleta en los datos de la factura."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
            frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
            FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
            frm.txtCodigoCliente.Text = d.RFC
            FacturacionTests.Manejador(frm, "dgClientes_CellContentClick", New DataGridViewCellEventArgs(0, 0), frm.dgClientes)
            Assert.Equal({"Capture el importe de la estimación."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Assert.Equal(0, CInt(fac.Leer("SELECT COUNT(*) FROM Facturas WHERE idTipoDocumento = @p0", d.idTipoDocumento)))
        ' The partial-services complement needs the permit number.
        Using frm As New frmComplementoServParcialesConst33("0")
            frm.Show()
            Application.DoEvents()
            Assert.Equal({"Capture el número de permiso o licencia de la obra."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        ' A template line needs a quantity above zero.
        Using frm As New frmFacturaPlantillaDetalle(0)
            frm.Show()
            Application.DoEvents()
            frm.txtIdentificador.Text = d.Identificador
            frm.txtCantidad.Text = "0"
            Assert.Equal({"Capture cantidad, precio y un descuento entre 0 y 100."}, FacturacionTests.Mensajes(Sub() frm.btnAgregar.PerformClick()))
            Assert.Equal(0, frm.dgDetalle.Rows.Count)
        End Using
        ' An estimate concept's identifier is unique within the company.
        Using frm As New frmFacturaConstConceptos
            frm.Show()
            Application.DoEvents()
            For i As Integer = 1 To 2
                frm.btnLimpiar.PerformClick()
                frm.txtIdentificadorConcepto.Text = "D" & n
                frm.txtDescripcion.Text = "Anticipo " & i
                Dim avisos As List(Of String) = FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick())
                If i = 2 Then Assert.Equal({"Concepto existe."}, avisos)
            Next
        End Using
        Assert.Equal(1, CInt(fac.Leer("SELECT COUNT(*) FROM FacturasConstConceptos WHERE IdentificadorConcepto = @p0", "D" & n)))
    End Sub

    <Fact>
    Public Sub EstimateConceptIsTakenFromTheCompanysOwnCatalogOnly()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Dim concepto As String = "X" & d.Identificador.Substring(3)
        ' Another company uses the same identifier, and its row comes first.
        fac.Leer("INSERT INTO FacturasConstConceptos (IdentificadorConcepto, Descripcion, idEmpresa) VALUES (@p0, 'Ajeno', 2)", concepto)
        fac.Leer("INSERT INTO FacturasConstConceptos (IdentificadorConcepto, Descripcion, idEmpresa) VALUES (@p0, 'Propio', 1)", concepto)
        Using frm As New frmFacturaConstConDetalle33
            frm.Show()
            Application.DoEvents()
            frm.txtConcepto.Text = concepto
            Assert.Equal({"Propio"}, frm.dgProductos.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Descripcion").Value)))
            FacturacionTests.Manejador(frm, "txtConcepto_KeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)), frm.txtConcepto)
            Assert.Equal("Propio", frm.lblConcepto.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EstimateConceptAmountChangedFromItsCellRecalculatesTheTotals()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Dim concepto As String = "M" & d.Identificador.Substring(3)
        fac.Leer("INSERT INTO FacturasConstConceptos (IdentificadorConcepto, Descripcion, idEmpresa) VALUES (@p0, 'Cinco al millar', 1)", concepto)
        Using frm As New frmFacturaConstConDetalle33
            frm.Show()
            Application.DoEvents()
            frm.txtSubTotalSinDescuento.Text = "1000"
            frm.txtIVA.Text = "16"
            FacturacionTests.Manejador(frm, "txtSubTotalSinDescuento_Leave", EventArgs.Empty)
            frm.txtConcepto.Text = concepto
            FacturacionTests.Manejador(frm, "txtConcepto_KeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)), frm.txtConcepto)
            frm.txtImporte.Text = "5"
            frm.chkRetenido.Checked = True
            Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnAgregarConcepto.PerformClick()))
            ' The amount's cell double-clicked: 10 typed, then the box cancelled. 1000 + 16% VAT less the 10 withheld.
            Dim importe As New DataGridViewCellEventArgs(frm.dgDetalle.Columns("clImporte").Index, 0)
            FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(frm, "dgDetalle_CellContentDoubleClick", importe, frm.dgDetalle), respuesta:="10")
            FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(frm, "dgDetalle_CellContentDoubleClick", importe, frm.dgDetalle))
            Assert.Equal(1150D, CDec(frm.txtTotalGeneral.Text.Replace("$", "").Replace(",", "")))
        End Using
    End Sub

    ' ---- screens, stamps and servers ----

    ''' <summary>Fills a variant screen's header and one line as a user does: document type, client and product picked from their lists.</summary>
    Private Shared Sub Llenar(ByVal frm As Form, ByVal d As FacturacionTests.Datos, ByVal cantidad As Integer)
        Dim c = Function(nombre As String) frm.GetType().GetProperty(nombre, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm)
        c("cbTipoDocumento").SelectedValue = d.idTipoDocumento
        FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
        c("txtCodigoCliente").Text = d.RFC
        FacturacionTests.Manejador(frm, "dgClientes_CellContentClick", New DataGridViewCellEventArgs(0, 0), c("dgClientes"))
        c("cbUsoCfdi").SelectedValue = "G03"
        c("txtIdentificador").Text = d.Identificador
        FacturacionTests.Manejador(frm, "dgProductos_CellContentClick", New DataGridViewCellEventArgs(0, 0), c("dgProductos"))
        c("txtCantidad").Text = CStr(cantidad)
        c("btnAgregar").PerformClick()
        c("cbFormaPago").SelectedValue = "01"
        c("cbMetodoPago").SelectedValue = "PUE"
    End Sub

    ''' <summary>The XML carries the stand-in's TimbreFiscalDigital with the UUID the database keeps.</summary>
    Private Sub Timbrada(ByVal rutaXML As String, ByVal idFactura As Integer)
        Dim xml As New XmlDocument()
        xml.LoadXml(File.ReadAllText(rutaXML))
        Dim uuid As String = CType(xml.GetElementsByTagName("tfd:TimbreFiscalDigital")(0), XmlElement).GetAttribute("UUID")
        Assert.Matches("^[0-9A-F-]{36}$", uuid)
        Assert.Equal(uuid, CStr(fac.Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", idFactura)))
    End Sub

    ''' <summary>Mails a saved invoice through the screen's Mail button to the given address.</summary>
    Private Shared Sub Enviar(ByVal boton As Control, ByVal direccion As String)
        FacturacionTests.Mensajes(Sub() CType(boton, Button).PerformClick(), enDialogo:=Sub(f)
                                                                                           CType(f, frmMail33).txtEmail.Text = direccion
                                                                                           Assert.Equal({"Correo enviado con exito."}, FacturacionTests.Mensajes(Sub() CType(f, frmMail33).btnEnviar.PerformClick()))
                                                                                       End Sub)
    End Sub

    ''' <summary>Runs a job with the stamping and mail stand-ins up, the company's mail account pointed at the latter and a CSD saved.</summary>
    Private Sub ConServidores(ByVal trabajo As Action(Of String))
        Dim correo As String = Path.Combine(Path.GetTempPath(), "jalvito-correo-" & Guid.NewGuid().ToString("N"))
        Dim puertoCorreo As Integer = Programa.PuertoLibre()
        Dim smtp As String = GetType(FacturacionTests).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().First(Function(a) a.Key = "SmtpStandIn").Value
        Using timbrado As Process = fac.IniciarTimbrado(), servidorCorreo As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{smtp}"" {puertoCorreo} ""{correo}""") With {.UseShellExecute = False})
            Try
                Programa.EsperarPuerto(puertoCorreo, servidorCorreo)
                fac.Leer("DELETE FROM EmpresaMail WHERE idEmpresa = 1; INSERT INTO EmpresaMail (idEmpresa, DireccionCorreo, SMTPHost, SMTPPort, Usuario, Contrasena, HabilitarSSL, Mensaje) VALUES (1, 'facturas@empresa.example', '127.0.0.1', @p0, 'u', 'c', 0, 'Su factura')", CStr(puertoCorreo))
                fac.CertificadoDePrueba()
                trabajo(correo)
            Finally
                timbrado.Kill()
                servidorCorreo.Kill()
                fac.Leer("DELETE FROM EmpresaMail WHERE idEmpresa = 1")
                fnDatosEmpresaMail(1)
            End Try
        End Using
    End Sub

End Class
