Imports System.IO
Imports System.Xml
Imports jalviTo
Imports Xunit

''' <summary>
''' The invoice's helpers: the customers' addenda written into the stamped XML
''' (frmAddendas33), the discount reason, the print format, lots and sizes of a line, and the
''' foreign-trade print; each run from frmFactura33 as its caller does.
''' </summary>
<Collection("Programa")>
Public Class AddendasTests
    Implements IDisposable

    Private ReadOnly fac As FacturacionTests

    Public Sub New(ByVal programa As Programa)
        fac = New FacturacionTests(programa)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        fac.Dispose()
    End Sub

    <Fact>
    Public Sub EachCustomersAddendaIsWrittenIntoTheStampedXml()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        ' The SAT payment-form catalog as the addenda screens join it (by idFormaPago, the key Facturas keeps).
        fac.Leer("UPDATE FormaPago33 SET idFormaPago = ClaveFormaPago WHERE idFormaPago IS NULL")
        Using timbrado As Process = fac.IniciarTimbrado()
            ' The addenda screens read the invoice's default instance, which the menu opens.
            Dim frm As frmFactura33 = jalviTo.My.MyProject.Forms.frmFactura33
            Try
                fac.CertificadoDePrueba()
                fac.Encabezado(d, frm)
                frm.txtCantidad.Text = "1"
                frm.txtPrecio.Text = "100"
                Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnAgregar.PerformClick()))
                frm.cbFormaPago.SelectedValue = "01"
                frm.cbMetodoPago.SelectedValue = "PUE"
                Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
                ' Not stamped yet: no XML to write into.
                Assert.Equal({"Timbre primero la factura."}, Addenda(frm, Function(a) a.btnFEMSA, Function(g) FacturacionTests.Mensajes(Sub() CType(g, frmAddendaFEMSA33).btnGuardar.PerformClick())))
                FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick())
                Dim uuid As String = CStr(fac.Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", CInt(frm.txtidFactura.Text)))
                Dim ruta As String = frm.txtRutaXML.Text.Replace("\", "/")

                Addenda(frm, Function(a) a.btnFEMSA, Function(g)
                                                         Dim femsa As frmAddendaFEMSA33 = CType(g, frmAddendaFEMSA33)
                                                         femsa.txtNumeroPedido.Text = "PED-1"
                                                         femsa.cbClaseDocumento.SelectedIndex = 4
                                                         Return FacturacionTests.Mensajes(Sub() femsa.btnGuardar.PerformClick())
                                                     End Function)
                Dim xml As XmlDocument = Leer(ruta)
                Assert.Equal({"PED-1", "9"}, {Nodo(xml, "noPedido").InnerText, Nodo(xml, "claseDoc").InnerText})

                ' The garage addenda of both insurers: the invoice's data and every captured field.
                For Each aseguradora As String In {"GNPTalleres", "QualitasTalleres"}
                    Addenda(frm, If(aseguradora = "GNPTalleres", Function(a As frmAddendas33) CObj(a.btnGNPTalleres), Function(a As frmAddendas33) CObj(a.btnQualitaTalleres)),
                            Function(g)
                                Dim gnp As frmAddendaGNPTalleres33 = TryCast(g, frmAddendaGNPTalleres33), qualitas As frmAddendaQualitaTalleres33 = TryCast(g, frmAddendaQualitaTalleres33)
                                If gnp IsNot Nothing Then gnp.PolizaNumero.Text = "POL-" & aseguradora Else qualitas.PolizaNumero.Text = "POL-" & aseguradora
                                Return FacturacionTests.Mensajes(Sub()
                                                                     If gnp IsNot Nothing Then gnp.btnGuardar.PerformClick() Else qualitas.btnGuardar.PerformClick()
                                                                 End Sub)
                            End Function)
                    xml = Leer(ruta)
                    Dim comprobante As XmlElement = CType(Nodo(xml, aseguradora).FirstChild, XmlElement)
                    Assert.Equal({uuid, "1", "Efectivo"}, {comprobante.GetAttribute("UUID"), comprobante.GetAttribute("Folio").Trim(), comprobante.GetAttribute("FormaPago")})
                    Assert.Equal("POL-" & aseguradora, Nodo(xml, "PolizaNumero").InnerText)
                    Assert.Equal(1, xml.GetElementsByTagName("cfdi:Addenda").Count)
                Next

                ' Tordatra: a line with its VAT worked out from the order value.
                Addenda(frm, Function(a) a.btnTordatra, Function(g)
                                                            Dim tordatra As frmAddendaTordatra33 = CType(g, frmAddendaTordatra33)
                                                            tordatra.txtretencion.Text = "1"
                                                            tordatra.txtBrand.Text = "Sealand"
                                                            tordatra.txtVendor.Text = "V-5"
                                                            tordatra.txtporcentaje_iva.Text = "16"
                                                            tordatra.txtorder_value.Text = "1000"
                                                            FacturacionTests.Manejador(tordatra, "txtorder_value_Leave", EventArgs.Empty)
                                                            tordatra.btnAgregar.PerformClick()
                                                            Return FacturacionTests.Mensajes(Sub() tordatra.btnGuardar.PerformClick())
                                                        End Function)
                xml = Leer(ruta)
                Dim linea As XmlElement = CType(Nodo(xml, "AddendaTORDATRA"), XmlElement)
                Assert.Equal("cfdi:Addenda", linea.ParentNode.Name)
                Assert.Contains("V-5", linea.OuterXml)
                Assert.Contains("160.00", linea.OuterXml)
                Assert.Contains("Sealand", linea.OuterXml)

                ' ZF: every line needs its purchase order.
                Dim textos As New List(Of String), totalZF As String = ""
                Addenda(frm, Function(a) a.btnZF, Function(g)
                                                      Dim zf As frmAddendaZF33 = CType(g, frmAddendaZF33)
                                                      textos = FacturacionTests.Mensajes(Sub() zf.btnGuardar.PerformClick())
                                                      totalZF = zf.txtTotal.Text
                                                      zf.dgDetalle.Rows(0).Cells("clNumOC").Value = "OC-ZF"
                                                      Return FacturacionTests.Mensajes(Sub() zf.btnGuardar.PerformClick())
                                                  End Function)
                Assert.Equal({"Cada concepto debe llevar su número de orden de compra."}, textos)
                Assert.Equal(Format(116, "c"), totalZF)
                xml = Leer(ruta)
                Dim concepto As XmlElement = CType(Nodo(xml, "Concepto"), XmlElement)
                Assert.Equal({"OC-ZF", "100.00", "F1"}, {concepto.GetAttribute("NumOc"), concepto.GetAttribute("importe"), Nodo(xml, "IDFactura").InnerText})
                Assert.Equal({0, 1}, {xml.GetElementsByTagName("AddendaTORDATRA").Count, xml.GetElementsByTagName("cfdi:Addenda").Count})
                Assert.NotEmpty(xml.GetElementsByTagName("tfd:TimbreFiscalDigital"))
            Finally
                frm.Close()
                frm.Dispose()
                timbrado.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub GarageAndTordatraAddendaShowTheInvoicesTotalWithItsIeps()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        fac.Leer("UPDATE Productos SET PorcientoIEPS = 8 WHERE idProducto = @p0", d.idProducto)
        Using frm As frmFactura33 = fac.NuevaFactura(d, 1, 100)
            Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Dim totales As New List(Of String)
            Addenda(frm, Function(a) a.btnQualitaTalleres, Function(g)
                                                               totales.Add(CType(g, frmAddendaQualitaTalleres33).txtTotal.Text)
                                                               Return New List(Of String)
                                                           End Function)
            Addenda(frm, Function(a) a.btnTordatra, Function(g)
                                                        totales.Add(CType(g, frmAddendaTordatra33).txtTotal.Text)
                                                        Return New List(Of String)
                                                    End Function)
            Assert.NotEqual(Format(0, "c"), frm.txtTotalIEPS.Text)
            Assert.Equal({frm.txtTotal.Text, frm.txtTotal.Text}, totales)
        End Using
    End Sub

    <Fact>
    Public Sub DiscountedLineTakesItsReasonOrIsRefused()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Dim idMotivo As Integer = CInt(fac.Leer("INSERT INTO MotivoDescuento (MotivoDescuento) VALUES (@p0); SELECT CAST(SCOPE_IDENTITY() AS int)", "Motivo " & d.Identificador))
        Dim poner As String = ContaConfiguracion.PonerMotivoDescuento
        ContaConfiguracion.PonerMotivoDescuento = "1"
        Try
            Using frm As frmFactura33 = fac.Encabezado(d)
                frm.txtCantidad.Text = "1"
                frm.txtPrecio.Text = "100"
                frm.txtPorcentajeDescuento.Text = "10"
                ' No reason chosen: the screen refuses it, and the invoice refuses the line once it is closed.
                Dim enPantalla As New List(Of String)
                Dim textos As List(Of String) = FacturacionTests.Mensajes(Sub() frm.btnAgregar.PerformClick(), boton:="-", enDialogo:=Sub(f) enPantalla = FacturacionTests.Mensajes(Sub() CType(f, frmBuscarMotivoDescuento).btnAceptar.PerformClick()))
                Assert.Equal({"Seleccione el motivo de descuento."}, enPantalla)
                Assert.Equal("El motivo de descuento es requerido.", textos.Last())
                Assert.Equal(0, frm.dgDetalle.Rows.Count)
                FacturacionTests.Mensajes(Sub() frm.btnAgregar.PerformClick(), enDialogo:=Sub(f)
                                                                                        Dim motivo As frmBuscarMotivoDescuento = CType(f, frmBuscarMotivoDescuento)
                                                                                        motivo.cbMotivoDescuento.SelectedValue = idMotivo
                                                                                        motivo.btnAceptar.PerformClick()
                                                                                    End Sub)
                Assert.Equal(idMotivo, CInt(frm.dgDetalle.Rows(0).Cells("clidMotivoDescuento").Value))
                Assert.Equal(0.1, CDbl(frm.dgDetalle.Rows(0).Cells("clPorcentajeDescuento").Value), 6)
            End Using
        Finally
            ContaConfiguracion.PonerMotivoDescuento = poner
        End Try
    End Sub

    <Fact>
    Public Sub SavedInvoiceIsPrintedInTheFormatChosen()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Dim teclas As New KeyEventArgs(Keys.Control Or Keys.I)
        Using frm As frmFactura33 = fac.NuevaFactura(d, 1, 100)
            Assert.Equal({"Debe seleccionar una factura"}, FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(frm, "frmFactura_KeyUp", teclas)))
            Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Dim formato As String = ""
            FacturacionTests.Mensajes(Sub() FacturacionTests.Manejador(frm, "frmFactura_KeyUp", teclas), boton:="-", enDialogo:=Sub(f)
                                                                                                                              Dim cambiar As frmCambiarFormatoImpresion = CType(f, frmCambiarFormatoImpresion)
                                                                                                                              cambiar.cbFormato.SelectedValue = "crFactura2017_Rojo"
                                                                                                                              FacturacionTests.Mensajes(Sub() cambiar.btnImprimir.PerformClick(), boton:="-", enDialogo:=Sub(g) formato = CType(g, frmImprimirFactura33).crFactura.ReportSource.GetType().Name)
                                                                                                                          End Sub)
            Assert.Equal("crFactura2017_Rojo", formato)
        End Using
    End Sub

    <Theory>
    <InlineData("clidProductoLotes")>
    <InlineData("clidProductoTallas")>
    Public Sub LotsOrSizesShareTheLinesQuantityAndLoseTheirStock(ByVal columna As String)
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Dim lote As Boolean = columna = "clidProductoLotes"
        Dim alta As String = If(lote, "INSERT INTO ProductosDetalle (idProducto, Lote, ExistenciaDetalle, Caducidad) VALUES (@p0, @p1, 5, @p2)",
                                      "INSERT INTO ProductosTallaColor (idProducto, Codigo, idTalla, idColor, ExistenciaTallaColor) VALUES (@p0, @p1, @p2, 'Rojo', 5)")
        Dim ids As Integer() = {"A", "B"}.Select(Function(x, i) CInt(fac.Leer(alta & "; SELECT CAST(SCOPE_IDENTITY() AS int)", d.idProducto, "X-" & x, If(lote, CObj(New Date(2030, 1, 1 + i)), If(i = 0, "M", "S"))))).ToArray()
        Using frm As frmFactura33 = fac.Encabezado(d)
            frm.txtCantidad.Text = "3"
            frm.txtPrecio.Text = "100"
            Dim textos As New List(Of String)
            FacturacionTests.Mensajes(Sub() frm.btnAgregar.PerformClick(), enDialogo:=Sub(f)
                                                                                    Dim reparto As frmFacturaDetalleLote = CType(f, frmFacturaDetalleLote)
                                                                                    reparto.dgDetalle.Rows(0).Cells("Cantidad").Value = 6
                                                                                    textos.AddRange(FacturacionTests.Mensajes(Sub() reparto.btnAceptar.PerformClick()))
                                                                                    reparto.dgDetalle.Rows(0).Cells("Cantidad").Value = 2
                                                                                    textos.AddRange(FacturacionTests.Mensajes(Sub() reparto.btnAceptar.PerformClick()))
                                                                                    reparto.dgDetalle.Rows(1).Cells("Cantidad").Value = 1
                                                                                    reparto.btnAceptar.PerformClick()
                                                                                End Sub)
            Assert.Equal({"La cantidad de " & If(lote, "X-A", "X-A M Rojo") & " excede su existencia.", "La suma repartida (2) debe ser igual a la cantidad vendida (3)."}, textos)
            Assert.Equal($"({ids(0)},{ids(1)});(2,1)", frm.dgDetalle.Rows(0).Cells(columna).Value)
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbMetodoPago.SelectedValue = "PUE"
            Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
        End Using
        Dim existencias As String = If(lote, "SELECT ExistenciaDetalle FROM ProductosDetalle WHERE idProductoDetalle = @p0", "SELECT ExistenciaTallaColor FROM ProductosTallaColor WHERE idProductoTallaColor = @p0")
        Assert.Equal({3D, 4D}, ids.Select(Function(i) CDec(fac.Leer(existencias, i))).ToArray())
    End Sub

    <Fact>
    Public Sub ForeignTradeInvoiceIsPrintedWithItsComplement()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Using timbrado As Process = fac.IniciarTimbrado()
            Try
                fac.CertificadoDePrueba()
                Using frm As frmFactura33 = fac.NuevaFactura(d, 1, 100)
                    Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
                    Dim textos As New List(Of String)
                    FacturacionTests.Complemento(frm, "LinkLabel7", Sub(g)
                                                                        Dim ce As frmComplementoComercioExterior33 = CType(g, frmComplementoComercioExterior33)
                                                                        ce.txtTipoCambioUSD.Text = "20"
                                                                        ce.txtTotalUSD.Text = "5.80"
                                                                        ce.txtObservaciones.Text = "Exportacion " & d.Identificador
                                                                        ce.btnBuscar.PerformClick()
                                                                        textos = FacturacionTests.Mensajes(Sub() ce.btnGuardar.PerformClick())
                                                                    End Sub)
                    Assert.Equal({"Complemento guardado."}, textos)
                    ' Stamping prints it: the invoice's report with the complement in its subreports, exported to the PDF.
                    Dim impreso As Form = Nothing, complemento As DataTable = Nothing
                    FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick(), enDialogo:=Sub(g)
                                                                                            If Not TypeOf g Is frmImprimirFactura33 Then Exit Sub
                                                                                            impreso = g
                                                                                            Dim tabla As Object = CType(g, frmImprimirFactura33).crFactura.ReportSource.OpenSubreport("crComercioExterior.rpt").Database.Tables(0)
                                                                                            complemento = CType(tabla.GetType().GetProperty("Data", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(tabla), DataTable)
                                                                                        End Sub)
                    Assert.IsType(Of frmImprimirFactura33ComercioExterior)(impreso)
                    Assert.Equal({"Exportacion " & d.Identificador, "5.800000"}, {CStr(complemento.Rows(0)("Observaciones")), CDec(complemento.Rows(0)("TotalUSD")).ToString(Globalization.CultureInfo.InvariantCulture)})
                    Assert.True(File.Exists(frm.txtRutaXML.Text.Replace(".xml", ".pdf").Replace("\", "/")))
                    Assert.Contains("<cce11:ComercioExterior", File.ReadAllText(frm.txtRutaXML.Text.Replace("\", "/")))
                End Using
            Finally
                timbrado.Kill()
            End Try
        End Using
    End Sub

    ''' <summary>Opens frmAddendas33 from the invoice, presses the customer's button and runs enPantalla on its screen; returns what enPantalla returns.</summary>
    Private Shared Function Addenda(ByVal frm As frmFactura33, ByVal boton As Func(Of frmAddendas33, Object), ByVal enPantalla As Func(Of Form, List(Of String))) As List(Of String)
        Dim textos As New List(Of String)
        FacturacionTests.Mensajes(Sub() frm.btnAddendas.PerformClick(), boton:="-", enDialogo:=Sub(f)
                                                                                                  FacturacionTests.Mensajes(Sub() boton(CType(f, frmAddendas33)).PerformClick(), boton:="-", enDialogo:=Sub(g)
                                                                                                                                                                                           textos = enPantalla(g)
                                                                                                                                                                                           g.Close()
                                                                                                                                                                                       End Sub)
                                                                                              End Sub)
        Return textos
    End Function

    Private Shared Function Leer(ByVal ruta As String) As XmlDocument
        Dim xml As New XmlDocument()
        xml.Load(ruta)
        Return xml
    End Function

    Private Shared Function Nodo(ByVal xml As XmlDocument, ByVal nombre As String) As XmlNode
        Dim nodos As XmlNodeList = xml.GetElementsByTagName(nombre)
        Assert.True(nodos.Count > 0, nombre & " no está en el XML")
        Return nodos(0)
    End Function

End Class
