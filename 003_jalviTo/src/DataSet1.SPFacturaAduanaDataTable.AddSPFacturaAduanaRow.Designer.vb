Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaAduanaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturaAduanaRow(ByVal Serie As String, ByVal Folio As Integer, ByVal Fecha As Date, ByVal SerieCertificado As String, ByVal CadenaOriginal As String, ByVal CadenaOriginalTFD As String, ByVal SelloDigital As String, ByVal PorcentajeDescuento As Decimal, ByVal SubTotalAntesDescuento As Decimal, ByVal ImporteDescuento As Decimal, ByVal SubTotalConDescuento As Decimal, ByVal ImporteIVA As Decimal, ByVal Total As Decimal, ByVal DatosEnvio As String, ByVal Cantidad As Decimal, ByVal PrecioFinal As Decimal, ByVal PrecioInicial As Decimal, ByVal Importe As Decimal, ByVal DetallePorcentajeDescuento As Decimal, ByVal DetalleImporteIVA As Decimal, ByVal IEPSDetalle As Decimal, ByVal Tara As Decimal, ByVal SubTotalSinDescuentoDetalle As Decimal, ByVal SubTotalConDescuentoDetalle As Decimal, ByVal TotalDetalle As Decimal, ByVal ClienteNombre As String, ByVal DireccionCliente As String, ByVal EmisorNombre As String, ByVal DireccionEmisor As String, ByVal EmisorTelefonos As String, ByVal Emisoremail As String, ByVal EmisorPaginaWeb As String, ByVal Producto As String, ByVal ObservacionesProducto As String, ByVal UnidadMedida As String, ByVal Logotipo() As Byte, ByVal idTipoDocumento As Integer, ByVal TipoDocumento As String, ByVal TotalLetras As String, ByVal ExpedicionDireccion As String, ByVal Leyenda As String, ByVal RetencionIVA As Decimal, ByVal RetencionISR As Decimal, ByVal ImporteIEPS As Decimal, ByVal ImporteIMCD As Decimal, ByVal ImporteISSH As Decimal, ByVal Identificador As String, ByVal Modelo As String, ByVal Municipio As String, ByVal Localidad As String, ByVal Estado As String, ByVal FormaPago As String, ByVal MetodoPago As String, ByVal FechaSAT As Date, ByVal UUID As String, ByVal SelloSAT As String, ByVal noCertificadoSAT As String, ByVal FechaTimbrado As String, ByVal CodigoBarras() As Byte, ByVal IvaVigente As Decimal, ByVal RetencionIvaVigente As Decimal, ByVal RetencionISRVigente As Decimal, ByVal Cedula() As Byte, ByVal TipoCambio As Decimal, ByVal NumCtaPago As String, ByVal RegimenFiscal As String, ByVal nombreAlumno As String, ByVal CURP As String, ByVal autRVOE As String, ByVal nivelEducativo As String, ByVal ComplementoAduana As String, ByVal ComplementoFechaPedimento As String, ByVal ComplementoPedimento As String, ByVal LugarExpedicion33 As String, ByVal LugarExpedicion As String, ByVal Estatus As String, ByVal Iva As Integer, ByVal Propina As Decimal, ByVal CondicionesPago As String, ByVal IEPSProducto As Decimal, ByVal _Alias As String, ByVal PorcientoRetIva As Decimal, ByVal PorcientoRetISR As Decimal, ByVal PorcientoRetIvaDetalle As Decimal, ByVal PorcientoRetISRDetalle As Decimal, ByVal PorcientoIVADetalle As String, ByVal PorcientoIEPSDetalle As Decimal, ByVal NombreUsuario As String, ByVal MensajeFactura As String, ByVal CuentaPredial As String, ByVal PrecioConIVA As Decimal, ByVal NumeroCliente As Integer, ByVal CodigoComisionista As String, ByVal NombreVendedor As String, ByVal Banco As String, ByVal CuentaBanco As String, ByVal CLABEBanco As String, ByVal RetIvaDetalle As Decimal, ByVal ISRDetalle As Decimal, ByVal Saldo As Integer, ByVal UltimoCobroCliente As String, ByVal DecimalesCantidad As Integer, ByVal DecimalesPrecio As Integer, ByVal ImprimeDetallePaquete As Integer, ByVal PorcientoIEPSDetalle1 As Decimal, ByVal RFCEmisor As String, ByVal UsoCFDi As String, ByVal Moneda As String, ByVal ClaveProdServ As String, ByVal TipoComprobante As String, ByVal RFC_PAC As String, ByVal Trafico As String, ByVal Pedimento As String, ByVal FechaPedimento As Date, ByVal EmbarcadoPor As String, ByVal Bultos As Integer, ByVal Peso As Decimal, ByVal Mercancia As String, ByVal Proveedor As String, ByVal Factura As String, ByVal TipoOperacion As String, ByVal ImporteTotal As Decimal, ByVal TipoCambioPed As Decimal, ByVal ConceptoUno As String, ByVal ConceptoDos As String, ByVal ConceptoTres As String, ByVal ConceptoCuatro As String, ByVal ImporteUno As Decimal, ByVal ImporteDos As Decimal, ByVal ImporteTres As Decimal, ByVal ImporteCuatro As Decimal, ByVal Remesa As Decimal, ByVal GMasterGHouse As String, ByVal ClienteImporteUno As Decimal, ByVal ClienteImporteDos As Decimal, ByVal ClienteImporteTres As Decimal, ByVal ClienteImporteCuatro As Decimal, ByVal FacturaUno As String, ByVal FacturaDos As String, ByVal FacturaTres As String, ByVal FacturaCuatro As String) As SPFacturaAduanaRow
            Dim rowSPFacturaAduanaRow As SPFacturaAduanaRow = CType(Me.NewRow,SPFacturaAduanaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Serie, Folio, Fecha, SerieCertificado, CadenaOriginal, CadenaOriginalTFD, SelloDigital, PorcentajeDescuento, SubTotalAntesDescuento, ImporteDescuento, SubTotalConDescuento, ImporteIVA, Total, DatosEnvio, Cantidad, PrecioFinal, PrecioInicial, Importe, DetallePorcentajeDescuento, DetalleImporteIVA, IEPSDetalle, Tara, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, TotalDetalle, ClienteNombre, DireccionCliente, EmisorNombre, DireccionEmisor, EmisorTelefonos, Emisoremail, EmisorPaginaWeb, Producto, ObservacionesProducto, UnidadMedida, Logotipo, idTipoDocumento, TipoDocumento, TotalLetras, ExpedicionDireccion, Leyenda, RetencionIVA, RetencionISR, ImporteIEPS, ImporteIMCD, ImporteISSH, Identificador, Modelo, Municipio, Localidad, Estado, FormaPago, MetodoPago, FechaSAT, UUID, SelloSAT, noCertificadoSAT, FechaTimbrado, CodigoBarras, IvaVigente, RetencionIvaVigente, RetencionISRVigente, Cedula, TipoCambio, NumCtaPago, RegimenFiscal, nombreAlumno, CURP, autRVOE, nivelEducativo, ComplementoAduana, ComplementoFechaPedimento, ComplementoPedimento, LugarExpedicion33, LugarExpedicion, Estatus, Iva, Propina, CondicionesPago, IEPSProducto, _Alias, PorcientoRetIva, PorcientoRetISR, PorcientoRetIvaDetalle, PorcientoRetISRDetalle, PorcientoIVADetalle, PorcientoIEPSDetalle, NombreUsuario, MensajeFactura, CuentaPredial, PrecioConIVA, NumeroCliente, CodigoComisionista, NombreVendedor, Banco, CuentaBanco, CLABEBanco, RetIvaDetalle, ISRDetalle, Saldo, UltimoCobroCliente, DecimalesCantidad, DecimalesPrecio, ImprimeDetallePaquete, PorcientoIEPSDetalle1, RFCEmisor, UsoCFDi, Moneda, ClaveProdServ, TipoComprobante, RFC_PAC, Trafico, Pedimento, FechaPedimento, EmbarcadoPor, Bultos, Peso, Mercancia, Proveedor, Factura, TipoOperacion, ImporteTotal, TipoCambioPed, ConceptoUno, ConceptoDos, ConceptoTres, ConceptoCuatro, ImporteUno, ImporteDos, ImporteTres, ImporteCuatro, Remesa, GMasterGHouse, ClienteImporteUno, ClienteImporteDos, ClienteImporteTres, ClienteImporteCuatro, FacturaUno, FacturaDos, FacturaTres, FacturaCuatro}
            rowSPFacturaAduanaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturaAduanaRow)
            Return rowSPFacturaAduanaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidFactura(ByVal idFactura As Integer) As SPFacturaAduanaRow
            Return CType(Me.Rows.Find(New Object() {idFactura}),SPFacturaAduanaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturaAduanaDataTable = CType(MyBase.Clone,SPFacturaAduanaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturaAduanaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnSerieCertificado = MyBase.Columns("SerieCertificado")
            Me.columnCadenaOriginal = MyBase.Columns("CadenaOriginal")
            Me.columnCadenaOriginalTFD = MyBase.Columns("CadenaOriginalTFD")
            Me.columnSelloDigital = MyBase.Columns("SelloDigital")
            Me.columnPorcentajeDescuento = MyBase.Columns("PorcentajeDescuento")
            Me.columnSubTotalAntesDescuento = MyBase.Columns("SubTotalAntesDescuento")
            Me.columnImporteDescuento = MyBase.Columns("ImporteDescuento")
            Me.columnSubTotalConDescuento = MyBase.Columns("SubTotalConDescuento")
            Me.columnImporteIVA = MyBase.Columns("ImporteIVA")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnDatosEnvio = MyBase.Columns("DatosEnvio")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecioFinal = MyBase.Columns("PrecioFinal")
            Me.columnPrecioInicial = MyBase.Columns("PrecioInicial")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnDetallePorcentajeDescuento = MyBase.Columns("DetallePorcentajeDescuento")
            Me.columnDetalleImporteIVA = MyBase.Columns("DetalleImporteIVA")
            Me.columnIEPSDetalle = MyBase.Columns("IEPSDetalle")
            Me.columnTara = MyBase.Columns("Tara")
            Me.columnSubTotalSinDescuentoDetalle = MyBase.Columns("SubTotalSinDescuentoDetalle")
            Me.columnSubTotalConDescuentoDetalle = MyBase.Columns("SubTotalConDescuentoDetalle")
            Me.columnTotalDetalle = MyBase.Columns("TotalDetalle")
            Me.columnClienteNombre = MyBase.Columns("ClienteNombre")
            Me.columnDireccionCliente = MyBase.Columns("DireccionCliente")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnDireccionEmisor = MyBase.Columns("DireccionEmisor")
            Me.columnEmisorTelefonos = MyBase.Columns("EmisorTelefonos")
            Me.columnEmisoremail = MyBase.Columns("Emisoremail")
            Me.columnEmisorPaginaWeb = MyBase.Columns("EmisorPaginaWeb")
            Me.columnProducto = MyBase.Columns("Producto")
            Me.columnObservacionesProducto = MyBase.Columns("ObservacionesProducto")
            Me.columnUnidadMedida = MyBase.Columns("UnidadMedida")
            Me.columnLogotipo = MyBase.Columns("Logotipo")
            Me.columnidTipoDocumento = MyBase.Columns("idTipoDocumento")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnTotalLetras = MyBase.Columns("TotalLetras")
            Me.columnExpedicionDireccion = MyBase.Columns("ExpedicionDireccion")
            Me.columnLeyenda = MyBase.Columns("Leyenda")
            Me.columnRetencionIVA = MyBase.Columns("RetencionIVA")
            Me.columnRetencionISR = MyBase.Columns("RetencionISR")
            Me.columnImporteIEPS = MyBase.Columns("ImporteIEPS")
            Me.columnImporteIMCD = MyBase.Columns("ImporteIMCD")
            Me.columnImporteISSH = MyBase.Columns("ImporteISSH")
            Me.columnIdentificador = MyBase.Columns("Identificador")
            Me.columnModelo = MyBase.Columns("Modelo")
            Me.columnMunicipio = MyBase.Columns("Municipio")
            Me.columnLocalidad = MyBase.Columns("Localidad")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnMetodoPago = MyBase.Columns("MetodoPago")
            Me.columnFechaSAT = MyBase.Columns("FechaSAT")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnSelloSAT = MyBase.Columns("SelloSAT")
            Me.columnnoCertificadoSAT = MyBase.Columns("noCertificadoSAT")
            Me.columnFechaTimbrado = MyBase.Columns("FechaTimbrado")
            Me.columnCodigoBarras = MyBase.Columns("CodigoBarras")
            Me.columnIvaVigente = MyBase.Columns("IvaVigente")
            Me.columnRetencionIvaVigente = MyBase.Columns("RetencionIvaVigente")
            Me.columnRetencionISRVigente = MyBase.Columns("RetencionISRVigente")
            Me.columnCedula = MyBase.Columns("Cedula")
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnNumCtaPago = MyBase.Columns("NumCtaPago")
            Me.columnRegimenFiscal = MyBase.Columns("RegimenFiscal")
            Me.columnnombreAlumno = MyBase.Columns("nombreAlumno")
            Me.columnCURP = MyBase.Columns("CURP")
            Me.columnautRVOE = MyBase.Columns("autRVOE")
            Me.columnnivelEducativo = MyBase.Columns("nivelEducativo")
            Me.columnComplementoAduana = MyBase.Columns("ComplementoAduana")
            Me.columnComplementoFechaPedimento = MyBase.Columns("ComplementoFechaPedimento")
            Me.columnComplementoPedimento = MyBase.Columns("ComplementoPedimento")
            Me.columnLugarExpedicion33 = MyBase.Columns("LugarExpedicion33")
            Me.columnLugarExpedicion = MyBase.Columns("LugarExpedicion")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnCondicionesPago = MyBase.Columns("CondicionesPago")
            Me.columnIEPSProducto = MyBase.Columns("IEPSProducto")
            Me.columnAlias = MyBase.Columns("Alias")
            Me.columnPorcientoRetIva = MyBase.Columns("PorcientoRetIva")
            Me.columnPorcientoRetISR = MyBase.Columns("PorcientoRetISR")
            Me.columnPorcientoRetIvaDetalle = MyBase.Columns("PorcientoRetIvaDetalle")
            Me.columnPorcientoRetISRDetalle = MyBase.Columns("PorcientoRetISRDetalle")
            Me.columnPorcientoIVADetalle = MyBase.Columns("PorcientoIVADetalle")
            Me.columnPorcientoIEPSDetalle = MyBase.Columns("PorcientoIEPSDetalle")
            Me.columnNombreUsuario = MyBase.Columns("NombreUsuario")
            Me.columnMensajeFactura = MyBase.Columns("MensajeFactura")
            Me.columnCuentaPredial = MyBase.Columns("CuentaPredial")
            Me.columnPrecioConIVA = MyBase.Columns("PrecioConIVA")
            Me.columnNumeroCliente = MyBase.Columns("NumeroCliente")
            Me.columnCodigoComisionista = MyBase.Columns("CodigoComisionista")
            Me.columnNombreVendedor = MyBase.Columns("NombreVendedor")
            Me.columnBanco = MyBase.Columns("Banco")
            Me.columnCuentaBanco = MyBase.Columns("CuentaBanco")
            Me.columnCLABEBanco = MyBase.Columns("CLABEBanco")
            Me.columnRetIvaDetalle = MyBase.Columns("RetIvaDetalle")
            Me.columnISRDetalle = MyBase.Columns("ISRDetalle")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnUltimoCobroCliente = MyBase.Columns("UltimoCobroCliente")
            Me.columnDecimalesCantidad = MyBase.Columns("DecimalesCantidad")
            Me.columnDecimalesPrecio = MyBase.Columns("DecimalesPrecio")
            Me.columnImprimeDetallePaquete = MyBase.Columns("ImprimeDetallePaquete")
            Me.columnPorcientoIEPSDetalle1 = MyBase.Columns("PorcientoIEPSDetalle1")
            Me.columnRFCEmisor = MyBase.Columns("RFCEmisor")
            Me.columnUsoCFDi = MyBase.Columns("UsoCFDi")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnClaveProdServ = MyBase.Columns("ClaveProdServ")
            Me.columnTipoComprobante = MyBase.Columns("TipoComprobante")
            Me.columnRFC_PAC = MyBase.Columns("RFC_PAC")
            Me.columnTrafico = MyBase.Columns("Trafico")
            Me.columnPedimento = MyBase.Columns("Pedimento")
            Me.columnFechaPedimento = MyBase.Columns("FechaPedimento")
            Me.columnEmbarcadoPor = MyBase.Columns("EmbarcadoPor")
            Me.columnBultos = MyBase.Columns("Bultos")
            Me.columnPeso = MyBase.Columns("Peso")
            Me.columnMercancia = MyBase.Columns("Mercancia")
            Me.columnProveedor = MyBase.Columns("Proveedor")
            Me.columnFactura = MyBase.Columns("Factura")
            Me.columnTipoOperacion = MyBase.Columns("TipoOperacion")
            Me.columnImporteTotal = MyBase.Columns("ImporteTotal")
            Me.columnTipoCambioPed = MyBase.Columns("TipoCambioPed")
            Me.columnConceptoUno = MyBase.Columns("ConceptoUno")
            Me.columnConceptoDos = MyBase.Columns("ConceptoDos")
            Me.columnConceptoTres = MyBase.Columns("ConceptoTres")
            Me.columnConceptoCuatro = MyBase.Columns("ConceptoCuatro")
            Me.columnImporteUno = MyBase.Columns("ImporteUno")
            Me.columnImporteDos = MyBase.Columns("ImporteDos")
            Me.columnImporteTres = MyBase.Columns("ImporteTres")
            Me.columnImporteCuatro = MyBase.Columns("ImporteCuatro")
            Me.columnRemesa = MyBase.Columns("Remesa")
            Me.columnGMasterGHouse = MyBase.Columns("GMasterGHouse")
            Me.columnClienteImporteUno = MyBase.Columns("ClienteImporteUno")
            Me.columnClienteImporteDos = MyBase.Columns("ClienteImporteDos")
            Me.columnClienteImporteTres = MyBase.Columns("ClienteImporteTres")
            Me.columnClienteImporteCuatro = MyBase.Columns("ClienteImporteCuatro")
            Me.columnFacturaUno = MyBase.Columns("FacturaUno")
            Me.columnFacturaDos = MyBase.Columns("FacturaDos")
            Me.columnFacturaTres = MyBase.Columns("FacturaTres")
            Me.columnFacturaCuatro = MyBase.Columns("FacturaCuatro")
        End Sub
        
    End Class
    
End Class
