Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports System.Xml.Serialization
Imports jalviTo
Imports Xunit

''' <summary>
''' A payment receipt (Comprobante type "P" with the Pagos 1.0 complement) built and written the way
''' the invoice forms do it, then put through the program's own sealing step (ModuleSellado).
''' </summary>
Public Class ComprobantePagosTests

    Private Const NS_CFDI As String = "http://www.sat.gob.mx/cfd/3"
    Private Const NS_PAGOS As String = "http://www.sat.gob.mx/Pagos"

    <Fact>
    Public Sub PaymentReceiptIsSealedWithTheAmountsGiven()
        Dim carpeta As String = NuevaCarpeta()
        Dim archivo As String = Path.Combine(carpeta, "P12.xml")
        EscribirRecibo(archivo, Recibo(), NuevoPago(1234.5, 2000))

        Dim cadena As String = CStr(Llamar("ModuleSellado", "GeneraCadenaOriginal33", archivo, ""))

        Assert.StartsWith("||3.3|P|12|2018-05-31T13:45:10|30001000000300023708|0|XXX|0|P|45079|AAA010101AAA|", cadena)
        Assert.Contains("|84111506|1|ACT|Pago|0|0|1.0|2018-06-01T10:00:00|03|MXN|1234.50|", cadena)
        Assert.EndsWith("|ad662d33-6934-459c-a128-bdf0393e0f44|A|7|MXN|PPD|1|2000.00|1234.50|765.50||", cadena)
        Assert.Equal(cadena, File.ReadAllText(Path.Combine(carpeta, "utf8.txt")))

        Llamar("ModuleSellado", "AplicarSello33", archivo, "U0VMTE8=")
        Dim documento As New XmlDocument()
        documento.Load(archivo)
        Assert.Equal("U0VMTE8=", documento.DocumentElement.GetAttribute("Sello"))
        Dim nodoPagos As XmlElement = CType(documento.GetElementsByTagName("Pagos", NS_PAGOS)(0), XmlElement)
        Assert.Equal("Complemento", nodoPagos.ParentNode.LocalName)
        Assert.Equal("1234.50", CType(nodoPagos.GetElementsByTagName("Pago", NS_PAGOS)(0), XmlElement).GetAttribute("Monto"))
    End Sub

    <Fact>
    Public Sub OptionalAttributesFollowTheirSpecifiedFlagsAndDatesCarryNoFraction()
        Dim comprobante As Comprobante = Recibo()
        comprobante.Descuento = Format(12.5, "0.00")
        comprobante.DescuentoSpecified = False
        comprobante.FormaPago = "01"
        comprobante.FormaPagoSpecified = False
        comprobante.Fecha = New Date(2018, 5, 31, 13, 45, 10, 789)
        Dim complemento As Pagos = NuevoPago(500, 500)
        complemento.Pago(0).TipoCambioP = Format(19.3456, "0.00")
        complemento.Pago(0).TipoCambioPSpecified = True
        complemento.Pago(0).DoctoRelacionado(0).ImpSaldoInsoluto = Format(0, "0.00")
        complemento.Pago(0).DoctoRelacionado(0).ImpSaldoInsolutoSpecified = False
        Dim archivo As String = Path.GetTempFileName()
        EscribirRecibo(archivo, comprobante, complemento)

        Dim documento As New XmlDocument()
        documento.Load(archivo)
        Dim raiz As XmlElement = documento.DocumentElement
        Assert.Equal(NS_CFDI, raiz.NamespaceURI)
        Assert.False(raiz.HasAttribute("Descuento"))
        Assert.False(raiz.HasAttribute("FormaPago"))
        Assert.Equal("2018-05-31T13:45:10", raiz.GetAttribute("Fecha"))
        Dim nodoPago As XmlElement = CType(documento.GetElementsByTagName("Pago", NS_PAGOS)(0), XmlElement)
        Assert.Equal("19.35", nodoPago.GetAttribute("TipoCambioP"))
        Dim docto As XmlElement = CType(nodoPago.GetElementsByTagName("DoctoRelacionado", NS_PAGOS)(0), XmlElement)
        Assert.False(docto.HasAttribute("ImpSaldoInsoluto"))
        Assert.Equal("500.00", docto.GetAttribute("ImpPagado"))
    End Sub

    ''' <summary>
    ''' The receipt as frmFactura33.CrearArchivoXML fills it for type "P".
    ''' </summary>
    Private Shared Function Recibo() As Comprobante
        Dim comprobante As New Comprobante()
        comprobante.Version = "3.3"
        comprobante.TipoDeComprobante = [Enum].Parse(GetType(c_TipoDeComprobante), "P")
        comprobante.NoCertificado = "30001000000300023708"
        comprobante.Certificado = "MIIF"
        comprobante.Fecha = CDate("2018-05-31T13:45:10")
        comprobante.Folio = "12"
        comprobante.Serie = "P"
        comprobante.LugarExpedicion = "45079"
        comprobante.Moneda = "XXX"
        comprobante.Sello = ""
        comprobante.SubTotal = Format(0, "0")
        comprobante.Total = Format(0, "0")
        comprobante.Emisor = New ComprobanteEmisor With {.Rfc = "AAA010101AAA", .Nombre = "EMPRESA SA DE CV", .RegimenFiscal = "601"}
        comprobante.Receptor = New ComprobanteReceptor With {.Rfc = "XAXX010101000", .Nombre = "PUBLICO EN GENERAL", .UsoCFDI = "P01"}
        Dim concepto As New ComprobanteConcepto()
        concepto.Cantidad = Format(1, "0")
        concepto.ClaveProdServ = "84111506"
        concepto.ClaveUnidad = "ACT"
        concepto.Descripcion = "Pago"
        concepto.ValorUnitario = Format(0, "0")
        concepto.Importe = Format(0, "0")
        comprobante.Conceptos = {concepto}
        comprobante.Complemento = {New ComprobanteComplemento()}
        Return comprobante
    End Function

    ''' <summary>
    ''' One payment of one invoice, as frmFacturaConstConDetalle33.AgregarComplementoPagos fills it.
    ''' </summary>
    Private Shared Function NuevoPago(ByVal monto As Double, ByVal saldoAnterior As Double) As Pagos
        Dim complemento As New Pagos()
        complemento.Version = "1.0"
        Dim unPago As New PagosPago()
        unPago.FechaPago = New Date(2018, 6, 1, 10, 0, 0)
        unPago.FormaDePagoP = "03"
        unPago.MonedaP = "MXN"
        unPago.TipoCambioPSpecified = False
        unPago.Monto = Format(monto, "0.00")
        unPago.TipoCadPagoSpecified = False
        Dim docto As New PagosPagoDoctoRelacionado()
        docto.IdDocumento = "ad662d33-6934-459c-a128-bdf0393e0f44"
        docto.Serie = "A"
        docto.Folio = 7
        docto.MonedaDR = "MXN"
        docto.MetodoDePagoDR = "PPD"
        docto.NumParcialidad = 1
        docto.ImpSaldoAnt = Format(saldoAnterior, "0.00")
        docto.ImpSaldoAntSpecified = True
        docto.ImpPagado = Format(monto, "0.00")
        docto.ImpPagadoSpecified = True
        docto.ImpSaldoInsoluto = Format(saldoAnterior - monto, "0.00")
        docto.ImpSaldoInsolutoSpecified = True
        unPago.DoctoRelacionado = {docto}
        complemento.Pago = {unPago}
        Return complemento
    End Function

    ''' <summary>
    ''' Writes the Comprobante with the cfdi and xsi prefixes, then appends the pago10:Pagos node to
    ''' cfdi:Complemento and moves its declarations to the root, as the forms do.
    ''' </summary>
    Private Shared Sub EscribirRecibo(ByVal archivo As String, ByVal comprobante As Comprobante, ByVal complemento As Pagos)
        Dim namespaces As New XmlSerializerNamespaces()
        namespaces.Add("cfdi", NS_CFDI)
        namespaces.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
        Using writer As New StreamWriter(archivo)
            Dim serializer As New XmlSerializer(GetType(Comprobante))
            serializer.Serialize(writer, comprobante, namespaces)
        End Using

        Dim xmlnsEsp As New XmlSerializerNamespaces()
        xmlnsEsp.Add("pago10", NS_PAGOS)
        xmlnsEsp.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
        Dim pagosDoc As New XmlDocument()
        Using xwrite As XmlWriter = pagosDoc.CreateNavigator().AppendChild()
            xwrite.WriteStartDocument()
            Dim serializerPagos As New XmlSerializer(GetType(Pagos))
            serializerPagos.Serialize(xwrite, complemento, xmlnsEsp)
            xwrite.WriteEndDocument()
        End Using

        Dim doc As New XmlDocument()
        doc.Load(archivo)
        doc.GetElementsByTagName("cfdi:Complemento")(0).AppendChild(doc.ImportNode(pagosDoc.FirstChild, True))
        doc.Save(archivo)
        doc.Load(archivo)
        For Each node As XmlNode In doc.GetElementsByTagName("pago10:Pagos")
            node.Attributes.Remove(node.Attributes("xmlns:pago10"))
            node.Attributes.Remove(node.Attributes("xsi:schemaLocation"))
            node.Attributes.Remove(node.Attributes("xmlns:xsi"))
        Next
        doc.DocumentElement.SetAttribute("xmlns:pago10", NS_PAGOS)
        doc.DocumentElement.SetAttribute("xsi:schemaLocation", "http://www.sat.gob.mx/cfd/3 http://www.sat.gob.mx/sitio_internet/cfd/3/cfdv33.xsd http://www.sat.gob.mx/Pagos http://www.sat.gob.mx/sitio_internet/cfd/Pagos/Pagos10.xsd")
        doc.Save(archivo)
    End Sub

    ''' <summary>
    ''' A fresh folder that stands as the program's RutaAplicacion, holding the program's
    ''' cadenaoriginal_3_3.xslt.
    ''' </summary>
    Private Shared Function NuevaCarpeta() As String
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "AppTests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "cadenaoriginal_3_3.xslt"), Path.Combine(carpeta, "cadenaoriginal_3_3.xslt"))
        Dim ruta As FieldInfo = Modulos().Select(Function(t) t.GetField("RutaAplicacion", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)).First(Function(f) f IsNot Nothing)
        ruta.SetValue(Nothing, carpeta & Path.DirectorySeparatorChar)
        Return carpeta
    End Function

    ''' <summary>
    ''' The program's modules are Friend, so their members are reached by name.
    ''' </summary>
    Private Shared Function Llamar(ByVal modulo As String, ByVal metodo As String, ByVal ParamArray argumentos() As Object) As Object
        Dim tipo As Type = Modulos().First(Function(t) t.Name = modulo)
        Try
            Return tipo.GetMethod(metodo, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, argumentos)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    Private Shared Function Modulos() As IEnumerable(Of Type)
        Return GetType(Comprobante).Assembly.GetTypes().Where(Function(t) t.IsDefined(GetType(CompilerServices.StandardModuleAttribute), False))
    End Function

End Class

''' <summary>
''' The payments complement run from the program: a stamped PPD invoice paid in frmComplementoPagos33
''' (opened by saving a payment document in frmFactura33) and in frmCrearComplementoPagosCobros (opened
''' from the pending payments report), each stamped by the stand-in.
''' </summary>
<Collection("Programa")>
Public Class ComplementoPagosProgramaTests
    Implements IDisposable

    Private ReadOnly fac As FacturacionTests

    Public Sub New(ByVal programa As Programa)
        fac = New FacturacionTests(programa)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        fac.Dispose()
    End Sub

    <Fact>
    Public Sub PaymentDocumentPaysPartOfAStampedInvoiceAndIsStampedWithItsBalance()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Using timbrado As Process = fac.IniciarTimbrado()
            Try
                fac.CertificadoDePrueba()
                Dim uuid As String = FacturaPPDTimbrada(d, Nothing)
                Dim idTipoPago As Integer = TipoDocumentoPago()
                Using frm As New frmFactura33
                    frm.Show()
                    Application.DoEvents()
                    frm.cbTipoDocumento.SelectedValue = idTipoPago
                    FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
                    frm.txtCodigoCliente.Text = d.RFC
                    FacturacionTests.Manejador(frm, "dgClientes_CellContentClick", New DataGridViewCellEventArgs(0, 0), frm.dgClientes)
                    ' Saving a payment document opens its complement, where the payment is captured.
                    Dim textos As New List(Of String)
                    FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick(), boton:="-", enDialogo:=Sub(f) textos = Pagar(CType(f, frmComplementoPagos33)))
                    Assert.Equal({"Debe capturar al menos un CFDI relacionado.", "El importe pagado no puede ser mayor que el total de la factura.",
                                  "Debe capturar el número de parcialidad", "Pago guardado correctamente. "}, textos)
                    FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick())
                    Assert.Matches("^[0-9A-F-]{36}$", CStr(fac.Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", CInt(frm.txtidFactura.Text))))
                    Dim xml As New XmlDocument()
                    xml.Load(frm.txtRutaXML.Text.Replace("\", "/"))
                    Assert.Equal("P", xml.DocumentElement.GetAttribute("TipoDeComprobante"))
                    Dim pago As XmlElement = CType(xml.GetElementsByTagName("pago10:Pago")(0), XmlElement)
                    Assert.Equal("500.00", pago.GetAttribute("Monto"))
                    Dim docto As XmlElement = CType(pago.GetElementsByTagName("pago10:DoctoRelacionado")(0), XmlElement)
                    Assert.Equal({uuid, "PPD", "1", "1160.00", "500.00", "660.00"},
                                 {"IdDocumento", "MetodoDePagoDR", "NumParcialidad", "ImpSaldoAnt", "ImpPagado", "ImpSaldoInsoluto"}.Select(Function(a) docto.GetAttribute(a)))
                End Using
            Finally
                timbrado.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnInvoiceLoadedFromItsXmlIsPaidAgainstThatInvoice()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Using timbrado As Process = fac.IniciarTimbrado()
            Try
                fac.CertificadoDePrueba()
                Dim uuid As String = FacturaPPDTimbrada(d, Nothing)
                Dim idFactura As Integer = CInt(fac.Leer("SELECT idFactura FROM Facturas WHERE UUID = @p0", uuid))
                Dim ruta As String = CStr(fac.Leer("SELECT RutaXML FROM Facturas WHERE idFactura = @p0", idFactura)).Replace("\", "/")
                Dim idTipoPago As Integer = TipoDocumentoPago()
                Using frm As New frmFactura33
                    frm.Show()
                    Application.DoEvents()
                    frm.cbTipoDocumento.SelectedValue = idTipoPago
                    FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
                    frm.txtCodigoCliente.Text = d.RFC
                    FacturacionTests.Manejador(frm, "dgClientes_CellContentClick", New DataGridViewCellEventArgs(0, 0), frm.dgClientes)
                    FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick(), boton:="-",
                                              enDialogo:=Sub(f)
                                                             Dim p As frmComplementoPagos33 = CType(f, frmComplementoPagos33)
                                                             p.txtFecha.Text = Format(Now, "dd/MM/yyyy HH:mm:ss")
                                                             p.cbFormaPago.SelectedValue = "01"
                                                             p.txtMonto.Text = "500"
                                                             ' The invoice's XML file, as the load button reads each file the user picks.
                                                             GetType(frmComplementoPagos33).GetMethod("LeeXML", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(p, {ruta})
                                                             p.cbMetodoPagoDR.SelectedValue = "PPD"
                                                             p.txtImpPagado.Text = "500"
                                                             p.txtNumParcialidad.Text = "1"
                                                             p.txtImpSaldoAnt.Text = "1160"
                                                             p.txtImpSaldoInsoluto.Text = "660"
                                                             FacturacionTests.Mensajes(Sub() p.btnAgregarDetalle.PerformClick())
                                                             FacturacionTests.Mensajes(Sub() p.btnAgregarPago.PerformClick())
                                                             p.btnCerrar.PerformClick()
                                                         End Sub)
                End Using
                Assert.Equal(idFactura, CInt(fac.Leer("SELECT idFacturaRelacionada FROM FacturasComplementoPagosDetalle WHERE UUID = @p0", uuid)))
            Finally
                timbrado.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PendingPaymentReportStampsTheComplementThatSettlesACollectedInvoice()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Using timbrado As Process = fac.IniciarTimbrado()
            Try
                fac.CertificadoDePrueba()
                TipoDocumentoPago()
                Dim idFactura As Integer
                ' The invoice's Cobros button records what was collected.
                Dim uuid As String = FacturaPPDTimbrada(d, Sub(frm)
                                                              idFactura = CInt(frm.txtidFactura.Text)
                                                              FacturacionTests.Mensajes(Sub() frm.btnCobros.PerformClick(), boton:="-", enDialogo:=AddressOf Cobrar)
                                                          End Sub)
                Using rep As New frmReporteComprobantesPagoPendientes
                    rep.Show()
                    Application.DoEvents()
                    Dim fila As DataGridViewRow = rep.dgFacturas.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("idFactura").Value) = idFactura)
                    rep.dgFacturas.ClearSelection()
                    fila.Selected = True
                    Dim textos As New List(Of String)
                    FacturacionTests.Mensajes(Sub() rep.btnTimbrar.PerformClick(), boton:="Yes", enDialogo:=Sub(f) textos = FacturacionTests.Mensajes(Sub() CType(f, frmCrearComplementoPagosCobros).btnCrear.PerformClick()))
                    Assert.Contains("Complemento de pagos timbrado.", textos)
                    Assert.DoesNotContain(rep.dgFacturas.Rows.Cast(Of DataGridViewRow)(), Function(r) CInt(r.Cells("idFactura").Value) = idFactura)
                End Using
                Dim ruta As String = CStr(fac.Leer("SELECT F.RutaXML FROM Facturas F JOIN FacturasComplementoPagos P ON P.idFactura = F.idFactura JOIN FacturasComplementoPagosDetalle D ON D.idComplementoPago = P.idComplementoPago WHERE D.idFacturaRelacionada = @p0 AND F.UUID IS NOT NULL", idFactura))
                Dim xml As New XmlDocument()
                xml.Load(ruta.Replace("\", "/"))
                Assert.Equal("1160.00", CType(xml.GetElementsByTagName("pago10:Pago")(0), XmlElement).GetAttribute("Monto"))
                Dim docto As XmlElement = CType(xml.GetElementsByTagName("pago10:DoctoRelacionado")(0), XmlElement)
                Assert.Equal({uuid, "1160.00", "0.00"}, {"IdDocumento", "ImpPagado", "ImpSaldoInsoluto"}.Select(Function(a) docto.GetAttribute(a)))
                Assert.NotEmpty(xml.GetElementsByTagName("tfd:TimbreFiscalDigital"))
            Finally
                timbrado.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PaymentTimeTypedWithOneDigitPartsKeepsItsValue()
        Using p As New frmComplementoPagos33("0")
            FacturacionTests.Mensajes(Sub() p.Show())
            ' Hour 9, minute 5 and second 3, each typed as one digit.
            p.txtFecha.Text = "15/03/2024 9 :5 :3"
            FacturacionTests.Manejador(p, "txtFecha_Leave", EventArgs.Empty)
            Assert.Equal("15/03/2024 09:05:03", p.txtFecha.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PaymentDateLeftEmptyIsStillAskedFor()
        Using p As New frmComplementoPagos33("0")
            FacturacionTests.Mensajes(Sub() p.Show())
            ' The user leaves the date field without typing in it.
            FacturacionTests.Manejador(p, "txtFecha_Leave", EventArgs.Empty)
            Assert.Equal({"Teclee fecha y hora del pago."}, FacturacionTests.Mensajes(Sub() p.btnAgregarPago.PerformClick()))
        End Using
    End Sub

    ''' <summary>A 1,160.00 invoice (1,000 + VAT) to be paid later (PPD, form 99), saved and stamped; despues runs on the open form.</summary>
    Private Function FacturaPPDTimbrada(ByVal d As FacturacionTests.Datos, ByVal despues As Action(Of frmFactura33)) As String
        Using frm As frmFactura33 = fac.NuevaFactura(d, 1, 1000)
            frm.cbFormaPago.SelectedValue = "99"
            frm.cbMetodoPago.SelectedValue = "PPD"
            Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
            FacturacionTests.Mensajes(Sub() frm.btnTimbrar.PerformClick())
            If despues IsNot Nothing Then despues(frm)
            Return CStr(fac.Leer("SELECT UUID FROM Facturas WHERE idFactura = @p0", CInt(frm.txtidFactura.Text)))
        End Using
    End Function

    ''' <summary>The payment document type (TipoComprobante 'pago') with its folio row, and the use P01; a name of its own
    ''' keeps its files apart from an earlier run's (the program opens an existing PDF instead of printing).</summary>
    Private Function TipoDocumentoPago() As Integer
        fac.Leer("IF NOT EXISTS (SELECT 1 FROM CatalogoUsoCFDi WHERE ClaveUsoCFDi = 'P01') INSERT INTO CatalogoUsoCFDi (ClaveUsoCFDi, UsoCFDi, PersonaMoral) VALUES ('P01','Por definir','1')")
        Dim id As Object = fac.Leer("SELECT MIN(T.idTipoDocumento) FROM TipoDocumento T JOIN EmpresaFolios F ON F.idTipoDocumento = T.idTipoDocumento AND F.idEmpresa = 1 WHERE T.TipoComprobante = 'pago'")
        If IsDBNull(id) Then
            id = fac.Leer("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@p0,'pago',1); SELECT CAST(SCOPE_IDENTITY() AS int)", "PAGO " & Guid.NewGuid().ToString("N").Substring(0, 8))
            fac.Leer("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1,@p0,'',1,0,'A')", id)
        End If
        Return CInt(id)
    End Function

    Private Shared Sub Cobrar(ByVal f As Form)
        Dim cobros As frmCobros = CType(f, frmCobros)
        cobros.txtImporte.Text = "1160"
        cobros.txtNumeroDocumento.Text = "T-1"
        Assert.Empty(FacturacionTests.Mensajes(Sub() cobros.btnGuardar.PerformClick()))
        cobros.Close()
    End Sub

    ''' <summary>The user's capture in the complement: refusals first, then 500.00 of the 1,160.00 as instalment 1, saved;
    ''' the texts of its messages (a dialog's own messages are closed by a Mensajes of its own).</summary>
    Private Shared Function Pagar(ByVal p As frmComplementoPagos33) As List(Of String)
        Dim textos As New List(Of String)
        p.txtFecha.Text = Format(Now, "dd/MM/yyyy HH:mm:ss")
        p.cbFormaPago.SelectedValue = "01"
        p.txtMonto.Text = "500"
        textos.AddRange(FacturacionTests.Mensajes(Sub() p.btnAgregarPago.PerformClick()))
        p.txtFolio.Text = "1"
        FacturacionTests.Manejador(p, "dgFacturas_CellContentClick", New DataGridViewCellEventArgs(1, 0), p.dgFacturas)
        p.cbMetodoPagoDR.SelectedValue = "PPD"
        p.txtImpPagado.Text = "2000"
        textos.AddRange(FacturacionTests.Mensajes(Sub() p.btnAgregarDetalle.PerformClick()))
        p.txtImpPagado.Text = "500"
        textos.AddRange(FacturacionTests.Mensajes(Sub() p.btnAgregarDetalle.PerformClick()))
        p.txtNumParcialidad.Text = "1"
        p.txtImpSaldoAnt.Text = "1160"
        p.txtImpSaldoInsoluto.Text = "660"
        textos.AddRange(FacturacionTests.Mensajes(Sub() p.btnAgregarDetalle.PerformClick()))
        textos.AddRange(FacturacionTests.Mensajes(Sub() p.btnAgregarPago.PerformClick()))
        p.btnCerrar.PerformClick()
        Return textos
    End Function

End Class
