Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturaRow( _
                    ByVal Serie As String,  _
                    ByVal Folio As Integer,  _
                    ByVal Fecha As Date,  _
                    ByVal SerieCertificado As String,  _
                    ByVal CadenaOriginal As String,  _
                    ByVal CadenaOriginalTFD As String,  _
                    ByVal SelloDigital As String,  _
                    ByVal PorcentajeDescuento As Decimal,  _
                    ByVal SubTotalAntesDescuento As Decimal,  _
                    ByVal ImporteDescuento As Decimal,  _
                    ByVal SubTotalConDescuento As Decimal,  _
                    ByVal ImporteIVA As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal DatosEnvio As String,  _
                    ByVal Cantidad As Decimal,  _
                    ByVal PrecioFinal As Decimal,  _
                    ByVal PrecioInicial As Decimal,  _
                    ByVal Importe As Decimal,  _
                    ByVal DetallePorcentajeDescuento As Decimal,  _
                    ByVal DetalleImporteIVA As Decimal,  _
                    ByVal IEPSDetalle As Decimal,  _
                    ByVal Tara As Decimal,  _
                    ByVal SubTotalSinDescuentoDetalle As Decimal,  _
                    ByVal SubTotalConDescuentoDetalle As Decimal,  _
                    ByVal TotalDetalle As Decimal,  _
                    ByVal ClienteNombre As String,  _
                    ByVal DireccionCliente As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal DireccionEmisor As String,  _
                    ByVal DireccionEmisorCorta As String,  _
                    ByVal EmisorTelefonos As String,  _
                    ByVal Emisoremail As String,  _
                    ByVal EmisorPaginaWeb As String,  _
                    ByVal Producto As String,  _
                    ByVal ObservacionesProducto As String,  _
                    ByVal UnidadMedida As String,  _
                    ByVal Logotipo() As Byte,  _
                    ByVal idTipoDocumento As Integer,  _
                    ByVal TipoDocumento As String,  _
                    ByVal TotalLetras As String,  _
                    ByVal ExpedicionDireccion As String,  _
                    ByVal Leyenda As String,  _
                    ByVal RetencionIVA As Decimal,  _
                    ByVal RetencionISR As Decimal,  _
                    ByVal ImporteIEPS As Decimal,  _
                    ByVal ImporteIMCD As Decimal,  _
                    ByVal ImporteISSH As Decimal,  _
                    ByVal Identificador As String,  _
                    ByVal Modelo As String,  _
                    ByVal Municipio As String,  _
                    ByVal Localidad As String,  _
                    ByVal Estado As String,  _
                    ByVal FormaPago As String,  _
                    ByVal MetodoPago As String,  _
                    ByVal FechaSAT As Date,  _
                    ByVal UUID As String,  _
                    ByVal SelloSAT As String,  _
                    ByVal noCertificadoSAT As String,  _
                    ByVal FechaTimbrado As String,  _
                    ByVal CodigoBarras() As Byte,  _
                    ByVal TipoCambio As Decimal,  _
                    ByVal NumCtaPago As String,  _
                    ByVal RegimenFiscal As String,  _
                    ByVal nombreAlumno As String,  _
                    ByVal CURP As String,  _
                    ByVal autRVOE As String,  _
                    ByVal nivelEducativo As String,  _
                    ByVal ComplementoAduana As String,  _
                    ByVal ComplementoFechaPedimento As String,  _
                    ByVal ComplementoPedimento As String,  _
                    ByVal LugarExpedicion33 As String,  _
                    ByVal LugarExpedicion As String,  _
                    ByVal Estatus As String,  _
                    ByVal Iva As Integer,  _
                    ByVal Propina As Decimal,  _
                    ByVal CondicionesPago As String,  _
                    ByVal IEPSProducto As Decimal,  _
                    ByVal _Alias As String,  _
                    ByVal PorcientoRetIva As Decimal,  _
                    ByVal PorcientoRetISR As Decimal,  _
                    ByVal PorcientoRetIvaDetalle As Decimal,  _
                    ByVal PorcientoRetISRDetalle As Decimal,  _
                    ByVal PorcientoIVADetalle As String,  _
                    ByVal PorcientoIEPSDetalle As Decimal,  _
                    ByVal NombreUsuario As String,  _
                    ByVal MensajeFactura As String,  _
                    ByVal CuentaPredial As String,  _
                    ByVal PrecioConIVA As Decimal,  _
                    ByVal NumeroCliente As Integer,  _
                    ByVal CodigoComisionista As String,  _
                    ByVal NombreVendedor As String,  _
                    ByVal Banco As String,  _
                    ByVal CuentaBanco As String,  _
                    ByVal CLABEBanco As String,  _
                    ByVal RetIvaDetalle As Decimal,  _
                    ByVal ISRDetalle As Decimal,  _
                    ByVal SaldoCliente As Integer,  _
                    ByVal UltimoCobroCliente As String,  _
                    ByVal DecimalesCantidad As Integer,  _
                    ByVal DecimalesPrecio As Integer,  _
                    ByVal ImprimeDetallePaquete As Integer,  _
                    ByVal NotariaEscritura As String,  _
                    ByVal DescripcionRetencionUno As String,  _
                    ByVal ImporteRetencionUno As Decimal,  _
                    ByVal DescripcionRetencionDos As String,  _
                    ByVal ImporteRetencionDos As Decimal,  _
                    ByVal TasaRetencionUno As Decimal,  _
                    ByVal TasaRetencionDos As Decimal,  _
                    ByVal NombreCliente As String,  _
                    ByVal RFCCliente As String,  _
                    ByVal CalleCliente As String,  _
                    ByVal NumeroExteriorCliente As String,  _
                    ByVal NumeroInteriorCliente As String,  _
                    ByVal ColoniaCliente As String,  _
                    ByVal LocalidadCliente As String,  _
                    ByVal MunicipioCliente As String,  _
                    ByVal EstadoCliente As String,  _
                    ByVal PaisCliente As String,  _
                    ByVal CodigoPostalCliente As String,  _
                    ByVal NumeroAutorizacionComplementoDonat As String,  _
                    ByVal fechaAutorizacionComplementoDonat As Date,  _
                    ByVal leyendaComplementoDonat As String,  _
                    ByVal NumPerLicoAutComplementoConst As String,  _
                    ByVal CalleComplementoConst As String,  _
                    ByVal NoExteriorComplementoConst As String,  _
                    ByVal NoInteriorComplementoConst As String,  _
                    ByVal ColoniaComplementoConst As String,  _
                    ByVal LocalidadComplementoConst As String,  _
                    ByVal ReferenciaComplementoConst As String,  _
                    ByVal MunicipioComplementoConst As String,  _
                    ByVal EstadoComplementoConst As String,  _
                    ByVal CodigoPostalComplementoConst As String,  _
                    ByVal NoSeries As String,  _
                    ByVal PorcientoIEPSDetalle1 As Decimal,  _
                    ByVal INETipoProceso As String,  _
                    ByVal INETipoComite As String,  _
                    ByVal INEidContabilidad As String,  _
                    ByVal INEClaveEntidad As String,  _
                    ByVal INEAmbito As String,  _
                    ByVal INEidContabilidadEntidad As String,  _
                    ByVal DescImpLocalTrasladado As String,  _
                    ByVal RFCEmisor As String,  _
                    ByVal FechaCaducidad As Date,  _
                    ByVal DatosLotes As String,  _
                    ByVal PFICClaveVehicular As String,  _
                    ByVal PFICPlaca As String,  _
                    ByVal PFICRFCPF As String,  _
                    ByVal UsoCFDi As String,  _
                    ByVal Moneda As String,  _
                    ByVal ClaveProdServ As String,  _
                    ByVal Remitente As String,  _
                    ByVal DomicilioRemitente As String,  _
                    ByVal RFCremitente As String,  _
                    ByVal Destinatario As String,  _
                    ByVal DomicilioDestinatario As String,  _
                    ByVal RFCDestinatario As String,  _
                    ByVal Conductor As String,  _
                    ByVal Placas As String,  _
                    ByVal OrdenCompra As String,  _
                    ByVal Referencia As String,  _
                    ByVal Partida As String,  _
                    ByVal Planta As String,  _
                    ByVal TipoComprobante As String,  _
                    ByVal RFC_PAC As String,  _
                    ByVal MostrarIVA As Integer,  _
                    ByVal Familia As String,  _
                    ByVal SubFamilia As String,  _
                    ByVal FechaInicialContrato As Date,  _
                    ByVal FechaFinalContrato As Date,  _
                    ByVal ImagenProducto() As Byte,  _
                    ByVal CodigoCliente As String,  _
                    ByVal DiasCreditoCliente As Integer,  _
                    ByVal Almacen As String,  _
                    ByVal DireccionEntrega As String,  _
                    ByVal PlacasHolograma As String,  _
                    ByVal FolioHolograma As Long,  _
                    ByVal ObservacionesCliente As String,  _
                    ByVal ISSHDetalle As Decimal,  _
                    ByVal FolioAutoFactura As String,  _
                    ByVal FechaVencimientoCredito As Date,  _
                    ByVal PorcentajeMoratorio As Decimal,  _
                    ByVal PesoTotal As Integer) As SPFacturaRow
            Dim rowSPFacturaRow As SPFacturaRow = CType(Me.NewRow,SPFacturaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Serie, Folio, Fecha, SerieCertificado, CadenaOriginal, CadenaOriginalTFD, SelloDigital, PorcentajeDescuento, SubTotalAntesDescuento, ImporteDescuento, SubTotalConDescuento, ImporteIVA, Total, DatosEnvio, Cantidad, PrecioFinal, PrecioInicial, Importe, DetallePorcentajeDescuento, DetalleImporteIVA, IEPSDetalle, Tara, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, TotalDetalle, ClienteNombre, DireccionCliente, EmisorNombre, DireccionEmisor, DireccionEmisorCorta, EmisorTelefonos, Emisoremail, EmisorPaginaWeb, Producto, ObservacionesProducto, UnidadMedida, Logotipo, idTipoDocumento, TipoDocumento, TotalLetras, ExpedicionDireccion, Leyenda, RetencionIVA, RetencionISR, ImporteIEPS, ImporteIMCD, ImporteISSH, Identificador, Modelo, Municipio, Localidad, Estado, FormaPago, MetodoPago, FechaSAT, UUID, SelloSAT, noCertificadoSAT, FechaTimbrado, CodigoBarras, TipoCambio, NumCtaPago, RegimenFiscal, nombreAlumno, CURP, autRVOE, nivelEducativo, ComplementoAduana, ComplementoFechaPedimento, ComplementoPedimento, LugarExpedicion33, LugarExpedicion, Estatus, Iva, Propina, CondicionesPago, IEPSProducto, _Alias, PorcientoRetIva, PorcientoRetISR, PorcientoRetIvaDetalle, PorcientoRetISRDetalle, PorcientoIVADetalle, PorcientoIEPSDetalle, NombreUsuario, MensajeFactura, CuentaPredial, PrecioConIVA, NumeroCliente, CodigoComisionista, NombreVendedor, Banco, CuentaBanco, CLABEBanco, RetIvaDetalle, ISRDetalle, SaldoCliente, UltimoCobroCliente, DecimalesCantidad, DecimalesPrecio, ImprimeDetallePaquete, NotariaEscritura, DescripcionRetencionUno, ImporteRetencionUno, DescripcionRetencionDos, ImporteRetencionDos, TasaRetencionUno, TasaRetencionDos, NombreCliente, RFCCliente, CalleCliente, NumeroExteriorCliente, NumeroInteriorCliente, ColoniaCliente, LocalidadCliente, MunicipioCliente, EstadoCliente, PaisCliente, CodigoPostalCliente, NumeroAutorizacionComplementoDonat, fechaAutorizacionComplementoDonat, leyendaComplementoDonat, NumPerLicoAutComplementoConst, CalleComplementoConst, NoExteriorComplementoConst, NoInteriorComplementoConst, ColoniaComplementoConst, LocalidadComplementoConst, ReferenciaComplementoConst, MunicipioComplementoConst, EstadoComplementoConst, CodigoPostalComplementoConst, NoSeries, PorcientoIEPSDetalle1, INETipoProceso, INETipoComite, INEidContabilidad, INEClaveEntidad, INEAmbito, INEidContabilidadEntidad, DescImpLocalTrasladado, RFCEmisor, FechaCaducidad, DatosLotes, PFICClaveVehicular, PFICPlaca, PFICRFCPF, UsoCFDi, Moneda, ClaveProdServ, Remitente, DomicilioRemitente, RFCremitente, Destinatario, DomicilioDestinatario, RFCDestinatario, Conductor, Placas, OrdenCompra, Referencia, Partida, Planta, TipoComprobante, RFC_PAC, MostrarIVA, Familia, SubFamilia, FechaInicialContrato, FechaFinalContrato, ImagenProducto, CodigoCliente, DiasCreditoCliente, Almacen, DireccionEntrega, PlacasHolograma, FolioHolograma, ObservacionesCliente, ISSHDetalle, FolioAutoFactura, FechaVencimientoCredito, PorcentajeMoratorio, PesoTotal}
            rowSPFacturaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturaRow)
            Return rowSPFacturaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidFactura(ByVal idFactura As Integer) As SPFacturaRow
            Return CType(Me.Rows.Find(New Object() {idFactura}),SPFacturaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturaDataTable = CType(MyBase.Clone,SPFacturaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturaDataTable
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
            Me.columnDireccionEmisorCorta = MyBase.Columns("DireccionEmisorCorta")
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
            Me.columnSaldoCliente = MyBase.Columns("SaldoCliente")
            Me.columnUltimoCobroCliente = MyBase.Columns("UltimoCobroCliente")
            Me.columnDecimalesCantidad = MyBase.Columns("DecimalesCantidad")
            Me.columnDecimalesPrecio = MyBase.Columns("DecimalesPrecio")
            Me.columnImprimeDetallePaquete = MyBase.Columns("ImprimeDetallePaquete")
            Me.columnNotariaEscritura = MyBase.Columns("NotariaEscritura")
            Me.columnDescripcionRetencionUno = MyBase.Columns("DescripcionRetencionUno")
            Me.columnImporteRetencionUno = MyBase.Columns("ImporteRetencionUno")
            Me.columnDescripcionRetencionDos = MyBase.Columns("DescripcionRetencionDos")
            Me.columnImporteRetencionDos = MyBase.Columns("ImporteRetencionDos")
            Me.columnTasaRetencionUno = MyBase.Columns("TasaRetencionUno")
            Me.columnTasaRetencionDos = MyBase.Columns("TasaRetencionDos")
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnRFCCliente = MyBase.Columns("RFCCliente")
            Me.columnCalleCliente = MyBase.Columns("CalleCliente")
            Me.columnNumeroExteriorCliente = MyBase.Columns("NumeroExteriorCliente")
            Me.columnNumeroInteriorCliente = MyBase.Columns("NumeroInteriorCliente")
            Me.columnColoniaCliente = MyBase.Columns("ColoniaCliente")
            Me.columnLocalidadCliente = MyBase.Columns("LocalidadCliente")
            Me.columnMunicipioCliente = MyBase.Columns("MunicipioCliente")
            Me.columnEstadoCliente = MyBase.Columns("EstadoCliente")
            Me.columnPaisCliente = MyBase.Columns("PaisCliente")
            Me.columnCodigoPostalCliente = MyBase.Columns("CodigoPostalCliente")
            Me.columnNumeroAutorizacionComplementoDonat = MyBase.Columns("NumeroAutorizacionComplementoDonat")
            Me.columnfechaAutorizacionComplementoDonat = MyBase.Columns("fechaAutorizacionComplementoDonat")
            Me.columnleyendaComplementoDonat = MyBase.Columns("leyendaComplementoDonat")
            Me.columnNumPerLicoAutComplementoConst = MyBase.Columns("NumPerLicoAutComplementoConst")
            Me.columnCalleComplementoConst = MyBase.Columns("CalleComplementoConst")
            Me.columnNoExteriorComplementoConst = MyBase.Columns("NoExteriorComplementoConst")
            Me.columnNoInteriorComplementoConst = MyBase.Columns("NoInteriorComplementoConst")
            Me.columnColoniaComplementoConst = MyBase.Columns("ColoniaComplementoConst")
            Me.columnLocalidadComplementoConst = MyBase.Columns("LocalidadComplementoConst")
            Me.columnReferenciaComplementoConst = MyBase.Columns("ReferenciaComplementoConst")
            Me.columnMunicipioComplementoConst = MyBase.Columns("MunicipioComplementoConst")
            Me.columnEstadoComplementoConst = MyBase.Columns("EstadoComplementoConst")
            Me.columnCodigoPostalComplementoConst = MyBase.Columns("CodigoPostalComplementoConst")
            Me.columnNoSeries = MyBase.Columns("NoSeries")
            Me.columnPorcientoIEPSDetalle1 = MyBase.Columns("PorcientoIEPSDetalle1")
            Me.columnINETipoProceso = MyBase.Columns("INETipoProceso")
            Me.columnINETipoComite = MyBase.Columns("INETipoComite")
            Me.columnINEidContabilidad = MyBase.Columns("INEidContabilidad")
            Me.columnINEClaveEntidad = MyBase.Columns("INEClaveEntidad")
            Me.columnINEAmbito = MyBase.Columns("INEAmbito")
            Me.columnINEidContabilidadEntidad = MyBase.Columns("INEidContabilidadEntidad")
            Me.columnDescImpLocalTrasladado = MyBase.Columns("DescImpLocalTrasladado")
            Me.columnRFCEmisor = MyBase.Columns("RFCEmisor")
            Me.columnFechaCaducidad = MyBase.Columns("FechaCaducidad")
            Me.columnDatosLotes = MyBase.Columns("DatosLotes")
            Me.columnPFICClaveVehicular = MyBase.Columns("PFICClaveVehicular")
            Me.columnPFICPlaca = MyBase.Columns("PFICPlaca")
            Me.columnPFICRFCPF = MyBase.Columns("PFICRFCPF")
            Me.columnUsoCFDi = MyBase.Columns("UsoCFDi")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnClaveProdServ = MyBase.Columns("ClaveProdServ")
            Me.columnRemitente = MyBase.Columns("Remitente")
            Me.columnDomicilioRemitente = MyBase.Columns("DomicilioRemitente")
            Me.columnRFCremitente = MyBase.Columns("RFCremitente")
            Me.columnDestinatario = MyBase.Columns("Destinatario")
            Me.columnDomicilioDestinatario = MyBase.Columns("DomicilioDestinatario")
            Me.columnRFCDestinatario = MyBase.Columns("RFCDestinatario")
            Me.columnConductor = MyBase.Columns("Conductor")
            Me.columnPlacas = MyBase.Columns("Placas")
            Me.columnOrdenCompra = MyBase.Columns("OrdenCompra")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnPartida = MyBase.Columns("Partida")
            Me.columnPlanta = MyBase.Columns("Planta")
            Me.columnTipoComprobante = MyBase.Columns("TipoComprobante")
            Me.columnRFC_PAC = MyBase.Columns("RFC_PAC")
            Me.columnMostrarIVA = MyBase.Columns("MostrarIVA")
            Me.columnFamilia = MyBase.Columns("Familia")
            Me.columnSubFamilia = MyBase.Columns("SubFamilia")
            Me.columnFechaInicialContrato = MyBase.Columns("FechaInicialContrato")
            Me.columnFechaFinalContrato = MyBase.Columns("FechaFinalContrato")
            Me.columnImagenProducto = MyBase.Columns("ImagenProducto")
            Me.columnCodigoCliente = MyBase.Columns("CodigoCliente")
            Me.columnDiasCreditoCliente = MyBase.Columns("DiasCreditoCliente")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnDireccionEntrega = MyBase.Columns("DireccionEntrega")
            Me.columnPlacasHolograma = MyBase.Columns("PlacasHolograma")
            Me.columnFolioHolograma = MyBase.Columns("FolioHolograma")
            Me.columnObservacionesCliente = MyBase.Columns("ObservacionesCliente")
            Me.columnISSHDetalle = MyBase.Columns("ISSHDetalle")
            Me.columnFolioAutoFactura = MyBase.Columns("FolioAutoFactura")
            Me.columnFechaVencimientoCredito = MyBase.Columns("FechaVencimientoCredito")
            Me.columnPorcentajeMoratorio = MyBase.Columns("PorcentajeMoratorio")
            Me.columnPesoTotal = MyBase.Columns("PesoTotal")
        End Sub
        
    End Class
    
End Class
