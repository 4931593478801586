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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnSerieCertificado = New Global.System.Data.DataColumn("SerieCertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieCertificado)
            Me.columnCadenaOriginal = New Global.System.Data.DataColumn("CadenaOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaOriginal)
            Me.columnCadenaOriginalTFD = New Global.System.Data.DataColumn("CadenaOriginalTFD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaOriginalTFD)
            Me.columnSelloDigital = New Global.System.Data.DataColumn("SelloDigital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloDigital)
            Me.columnPorcentajeDescuento = New Global.System.Data.DataColumn("PorcentajeDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeDescuento)
            Me.columnSubTotalAntesDescuento = New Global.System.Data.DataColumn("SubTotalAntesDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotalAntesDescuento)
            Me.columnImporteDescuento = New Global.System.Data.DataColumn("ImporteDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteDescuento)
            Me.columnSubTotalConDescuento = New Global.System.Data.DataColumn("SubTotalConDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotalConDescuento)
            Me.columnImporteIVA = New Global.System.Data.DataColumn("ImporteIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteIVA)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnDatosEnvio = New Global.System.Data.DataColumn("DatosEnvio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatosEnvio)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnPrecioFinal = New Global.System.Data.DataColumn("PrecioFinal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioFinal)
            Me.columnPrecioInicial = New Global.System.Data.DataColumn("PrecioInicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioInicial)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnDetallePorcentajeDescuento = New Global.System.Data.DataColumn("DetallePorcentajeDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetallePorcentajeDescuento)
            Me.columnDetalleImporteIVA = New Global.System.Data.DataColumn("DetalleImporteIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetalleImporteIVA)
            Me.columnIEPSDetalle = New Global.System.Data.DataColumn("IEPSDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEPSDetalle)
            Me.columnTara = New Global.System.Data.DataColumn("Tara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTara)
            Me.columnSubTotalSinDescuentoDetalle = New Global.System.Data.DataColumn("SubTotalSinDescuentoDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotalSinDescuentoDetalle)
            Me.columnSubTotalConDescuentoDetalle = New Global.System.Data.DataColumn("SubTotalConDescuentoDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotalConDescuentoDetalle)
            Me.columnTotalDetalle = New Global.System.Data.DataColumn("TotalDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDetalle)
            Me.columnClienteNombre = New Global.System.Data.DataColumn("ClienteNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteNombre)
            Me.columnDireccionCliente = New Global.System.Data.DataColumn("DireccionCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionCliente)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnDireccionEmisor = New Global.System.Data.DataColumn("DireccionEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionEmisor)
            Me.columnDireccionEmisorCorta = New Global.System.Data.DataColumn("DireccionEmisorCorta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionEmisorCorta)
            Me.columnEmisorTelefonos = New Global.System.Data.DataColumn("EmisorTelefonos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorTelefonos)
            Me.columnEmisoremail = New Global.System.Data.DataColumn("Emisoremail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisoremail)
            Me.columnEmisorPaginaWeb = New Global.System.Data.DataColumn("EmisorPaginaWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorPaginaWeb)
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto)
            Me.columnObservacionesProducto = New Global.System.Data.DataColumn("ObservacionesProducto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacionesProducto)
            Me.columnUnidadMedida = New Global.System.Data.DataColumn("UnidadMedida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidadMedida)
            Me.columnLogotipo = New Global.System.Data.DataColumn("Logotipo", GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogotipo)
            Me.columnidTipoDocumento = New Global.System.Data.DataColumn("idTipoDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidTipoDocumento)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnTotalLetras = New Global.System.Data.DataColumn("TotalLetras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalLetras)
            Me.columnExpedicionDireccion = New Global.System.Data.DataColumn("ExpedicionDireccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpedicionDireccion)
            Me.columnLeyenda = New Global.System.Data.DataColumn("Leyenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeyenda)
            Me.columnRetencionIVA = New Global.System.Data.DataColumn("RetencionIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionIVA)
            Me.columnRetencionISR = New Global.System.Data.DataColumn("RetencionISR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionISR)
            Me.columnImporteIEPS = New Global.System.Data.DataColumn("ImporteIEPS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteIEPS)
            Me.columnImporteIMCD = New Global.System.Data.DataColumn("ImporteIMCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteIMCD)
            Me.columnImporteISSH = New Global.System.Data.DataColumn("ImporteISSH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteISSH)
            Me.columnIdentificador = New Global.System.Data.DataColumn("Identificador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificador)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnMunicipio = New Global.System.Data.DataColumn("Municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipio)
            Me.columnLocalidad = New Global.System.Data.DataColumn("Localidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidad)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnMetodoPago = New Global.System.Data.DataColumn("MetodoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodoPago)
            Me.columnFechaSAT = New Global.System.Data.DataColumn("FechaSAT", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSAT)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            Me.columnSelloSAT = New Global.System.Data.DataColumn("SelloSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloSAT)
            Me.columnnoCertificadoSAT = New Global.System.Data.DataColumn("noCertificadoSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoCertificadoSAT)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTimbrado)
            Me.columnCodigoBarras = New Global.System.Data.DataColumn("CodigoBarras", GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBarras)
            Me.columnTipoCambio = New Global.System.Data.DataColumn("TipoCambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnNumCtaPago = New Global.System.Data.DataColumn("NumCtaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCtaPago)
            Me.columnRegimenFiscal = New Global.System.Data.DataColumn("RegimenFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenFiscal)
            Me.columnnombreAlumno = New Global.System.Data.DataColumn("nombreAlumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombreAlumno)
            Me.columnCURP = New Global.System.Data.DataColumn("CURP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURP)
            Me.columnautRVOE = New Global.System.Data.DataColumn("autRVOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnautRVOE)
            Me.columnnivelEducativo = New Global.System.Data.DataColumn("nivelEducativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnivelEducativo)
            Me.columnComplementoAduana = New Global.System.Data.DataColumn("ComplementoAduana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplementoAduana)
            Me.columnComplementoFechaPedimento = New Global.System.Data.DataColumn("ComplementoFechaPedimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplementoFechaPedimento)
            Me.columnComplementoPedimento = New Global.System.Data.DataColumn("ComplementoPedimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplementoPedimento)
            Me.columnLugarExpedicion33 = New Global.System.Data.DataColumn("LugarExpedicion33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugarExpedicion33)
            Me.columnLugarExpedicion = New Global.System.Data.DataColumn("LugarExpedicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugarExpedicion)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnCondicionesPago = New Global.System.Data.DataColumn("CondicionesPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondicionesPago)
            Me.columnIEPSProducto = New Global.System.Data.DataColumn("IEPSProducto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEPSProducto)
            Me.columnAlias = New Global.System.Data.DataColumn("Alias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlias)
            Me.columnPorcientoRetIva = New Global.System.Data.DataColumn("PorcientoRetIva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoRetIva)
            Me.columnPorcientoRetISR = New Global.System.Data.DataColumn("PorcientoRetISR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoRetISR)
            Me.columnPorcientoRetIvaDetalle = New Global.System.Data.DataColumn("PorcientoRetIvaDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoRetIvaDetalle)
            Me.columnPorcientoRetISRDetalle = New Global.System.Data.DataColumn("PorcientoRetISRDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoRetISRDetalle)
            Me.columnPorcientoIVADetalle = New Global.System.Data.DataColumn("PorcientoIVADetalle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoIVADetalle)
            Me.columnPorcientoIEPSDetalle = New Global.System.Data.DataColumn("PorcientoIEPSDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoIEPSDetalle)
            Me.columnNombreUsuario = New Global.System.Data.DataColumn("NombreUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreUsuario)
            Me.columnMensajeFactura = New Global.System.Data.DataColumn("MensajeFactura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensajeFactura)
            Me.columnCuentaPredial = New Global.System.Data.DataColumn("CuentaPredial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaPredial)
            Me.columnPrecioConIVA = New Global.System.Data.DataColumn("PrecioConIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConIVA)
            Me.columnNumeroCliente = New Global.System.Data.DataColumn("NumeroCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroCliente)
            Me.columnCodigoComisionista = New Global.System.Data.DataColumn("CodigoComisionista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoComisionista)
            Me.columnNombreVendedor = New Global.System.Data.DataColumn("NombreVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreVendedor)
            Me.columnBanco = New Global.System.Data.DataColumn("Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanco)
            Me.columnCuentaBanco = New Global.System.Data.DataColumn("CuentaBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaBanco)
            Me.columnCLABEBanco = New Global.System.Data.DataColumn("CLABEBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLABEBanco)
            Me.columnRetIvaDetalle = New Global.System.Data.DataColumn("RetIvaDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetIvaDetalle)
            Me.columnISRDetalle = New Global.System.Data.DataColumn("ISRDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRDetalle)
            Me.columnSaldoCliente = New Global.System.Data.DataColumn("SaldoCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoCliente)
            Me.columnUltimoCobroCliente = New Global.System.Data.DataColumn("UltimoCobroCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimoCobroCliente)
            Me.columnDecimalesCantidad = New Global.System.Data.DataColumn("DecimalesCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimalesCantidad)
            Me.columnDecimalesPrecio = New Global.System.Data.DataColumn("DecimalesPrecio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimalesPrecio)
            Me.columnImprimeDetallePaquete = New Global.System.Data.DataColumn("ImprimeDetallePaquete", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprimeDetallePaquete)
            Me.columnNotariaEscritura = New Global.System.Data.DataColumn("NotariaEscritura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotariaEscritura)
            Me.columnDescripcionRetencionUno = New Global.System.Data.DataColumn("DescripcionRetencionUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionRetencionUno)
            Me.columnImporteRetencionUno = New Global.System.Data.DataColumn("ImporteRetencionUno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteRetencionUno)
            Me.columnDescripcionRetencionDos = New Global.System.Data.DataColumn("DescripcionRetencionDos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionRetencionDos)
            Me.columnImporteRetencionDos = New Global.System.Data.DataColumn("ImporteRetencionDos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteRetencionDos)
            Me.columnTasaRetencionUno = New Global.System.Data.DataColumn("TasaRetencionUno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaRetencionUno)
            Me.columnTasaRetencionDos = New Global.System.Data.DataColumn("TasaRetencionDos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaRetencionDos)
            Me.columnNombreCliente = New Global.System.Data.DataColumn("NombreCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCliente)
            Me.columnRFCCliente = New Global.System.Data.DataColumn("RFCCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCCliente)
            Me.columnCalleCliente = New Global.System.Data.DataColumn("CalleCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalleCliente)
            Me.columnNumeroExteriorCliente = New Global.System.Data.DataColumn("NumeroExteriorCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroExteriorCliente)
            Me.columnNumeroInteriorCliente = New Global.System.Data.DataColumn("NumeroInteriorCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroInteriorCliente)
            Me.columnColoniaCliente = New Global.System.Data.DataColumn("ColoniaCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColoniaCliente)
            Me.columnLocalidadCliente = New Global.System.Data.DataColumn("LocalidadCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidadCliente)
            Me.columnMunicipioCliente = New Global.System.Data.DataColumn("MunicipioCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipioCliente)
            Me.columnEstadoCliente = New Global.System.Data.DataColumn("EstadoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoCliente)
            Me.columnPaisCliente = New Global.System.Data.DataColumn("PaisCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaisCliente)
            Me.columnCodigoPostalCliente = New Global.System.Data.DataColumn("CodigoPostalCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPostalCliente)
            Me.columnNumeroAutorizacionComplementoDonat = New Global.System.Data.DataColumn("NumeroAutorizacionComplementoDonat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroAutorizacionComplementoDonat)
            Me.columnfechaAutorizacionComplementoDonat = New Global.System.Data.DataColumn("fechaAutorizacionComplementoDonat", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechaAutorizacionComplementoDonat)
            Me.columnleyendaComplementoDonat = New Global.System.Data.DataColumn("leyendaComplementoDonat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleyendaComplementoDonat)
            Me.columnNumPerLicoAutComplementoConst = New Global.System.Data.DataColumn("NumPerLicoAutComplementoConst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumPerLicoAutComplementoConst)
            Me.columnCalleComplementoConst = New Global.System.Data.DataColumn("CalleComplementoConst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalleComplementoConst)
            Me.columnNoExteriorComplementoConst = New Global.System.Data.DataColumn("NoExteriorComplementoConst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoExteriorComplementoConst)
            Me.columnNoInteriorComplementoConst = New Global.System.Data.DataColumn("NoInteriorComplementoConst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoInteriorComplementoConst)
            Me.columnColoniaComplementoConst = New Global.System.Data.DataColumn("ColoniaComplementoConst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColoniaComplementoConst)
            Me.columnLocalidadComplementoConst = New Global.System.Data.DataColumn("LocalidadComplementoConst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidadComplementoConst)
            Me.columnReferenciaComplementoConst = New Global.System.Data.DataColumn("ReferenciaComplementoConst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenciaComplementoConst)
            Me.columnMunicipioComplementoConst = New Global.System.Data.DataColumn("MunicipioComplementoConst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipioComplementoConst)
            Me.columnEstadoComplementoConst = New Global.System.Data.DataColumn("EstadoComplementoConst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoComplementoConst)
            Me.columnCodigoPostalComplementoConst = New Global.System.Data.DataColumn("CodigoPostalComplementoConst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPostalComplementoConst)
            Me.columnNoSeries = New Global.System.Data.DataColumn("NoSeries", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoSeries)
            Me.columnPorcientoIEPSDetalle1 = New Global.System.Data.DataColumn("PorcientoIEPSDetalle1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoIEPSDetalle1)
            Me.columnINETipoProceso = New Global.System.Data.DataColumn("INETipoProceso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINETipoProceso)
            Me.columnINETipoComite = New Global.System.Data.DataColumn("INETipoComite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINETipoComite)
            Me.columnINEidContabilidad = New Global.System.Data.DataColumn("INEidContabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINEidContabilidad)
            Me.columnINEClaveEntidad = New Global.System.Data.DataColumn("INEClaveEntidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINEClaveEntidad)
            Me.columnINEAmbito = New Global.System.Data.DataColumn("INEAmbito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINEAmbito)
            Me.columnINEidContabilidadEntidad = New Global.System.Data.DataColumn("INEidContabilidadEntidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINEidContabilidadEntidad)
            Me.columnDescImpLocalTrasladado = New Global.System.Data.DataColumn("DescImpLocalTrasladado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescImpLocalTrasladado)
            Me.columnRFCEmisor = New Global.System.Data.DataColumn("RFCEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCEmisor)
            Me.columnFechaCaducidad = New Global.System.Data.DataColumn("FechaCaducidad", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCaducidad)
            Me.columnDatosLotes = New Global.System.Data.DataColumn("DatosLotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatosLotes)
            Me.columnPFICClaveVehicular = New Global.System.Data.DataColumn("PFICClaveVehicular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFICClaveVehicular)
            Me.columnPFICPlaca = New Global.System.Data.DataColumn("PFICPlaca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFICPlaca)
            Me.columnPFICRFCPF = New Global.System.Data.DataColumn("PFICRFCPF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFICRFCPF)
            Me.columnUsoCFDi = New Global.System.Data.DataColumn("UsoCFDi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsoCFDi)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnClaveProdServ = New Global.System.Data.DataColumn("ClaveProdServ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveProdServ)
            Me.columnRemitente = New Global.System.Data.DataColumn("Remitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemitente)
            Me.columnDomicilioRemitente = New Global.System.Data.DataColumn("DomicilioRemitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilioRemitente)
            Me.columnRFCremitente = New Global.System.Data.DataColumn("RFCremitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCremitente)
            Me.columnDestinatario = New Global.System.Data.DataColumn("Destinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinatario)
            Me.columnDomicilioDestinatario = New Global.System.Data.DataColumn("DomicilioDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilioDestinatario)
            Me.columnRFCDestinatario = New Global.System.Data.DataColumn("RFCDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCDestinatario)
            Me.columnConductor = New Global.System.Data.DataColumn("Conductor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConductor)
            Me.columnPlacas = New Global.System.Data.DataColumn("Placas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacas)
            Me.columnOrdenCompra = New Global.System.Data.DataColumn("OrdenCompra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdenCompra)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnPartida = New Global.System.Data.DataColumn("Partida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartida)
            Me.columnPlanta = New Global.System.Data.DataColumn("Planta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanta)
            Me.columnTipoComprobante = New Global.System.Data.DataColumn("TipoComprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoComprobante)
            Me.columnRFC_PAC = New Global.System.Data.DataColumn("RFC_PAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC_PAC)
            Me.columnMostrarIVA = New Global.System.Data.DataColumn("MostrarIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarIVA)
            Me.columnFamilia = New Global.System.Data.DataColumn("Familia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilia)
            Me.columnSubFamilia = New Global.System.Data.DataColumn("SubFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamilia)
            Me.columnFechaInicialContrato = New Global.System.Data.DataColumn("FechaInicialContrato", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicialContrato)
            Me.columnFechaFinalContrato = New Global.System.Data.DataColumn("FechaFinalContrato", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFinalContrato)
            Me.columnImagenProducto = New Global.System.Data.DataColumn("ImagenProducto", GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagenProducto)
            Me.columnCodigoCliente = New Global.System.Data.DataColumn("CodigoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCliente)
            Me.columnDiasCreditoCliente = New Global.System.Data.DataColumn("DiasCreditoCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasCreditoCliente)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnDireccionEntrega = New Global.System.Data.DataColumn("DireccionEntrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionEntrega)
            Me.columnPlacasHolograma = New Global.System.Data.DataColumn("PlacasHolograma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacasHolograma)
            Me.columnFolioHolograma = New Global.System.Data.DataColumn("FolioHolograma", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolioHolograma)
            Me.columnObservacionesCliente = New Global.System.Data.DataColumn("ObservacionesCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacionesCliente)
            Me.columnISSHDetalle = New Global.System.Data.DataColumn("ISSHDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSHDetalle)
            Me.columnFolioAutoFactura = New Global.System.Data.DataColumn("FolioAutoFactura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolioAutoFactura)
            Me.columnFechaVencimientoCredito = New Global.System.Data.DataColumn("FechaVencimientoCredito", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVencimientoCredito)
            Me.columnPorcentajeMoratorio = New Global.System.Data.DataColumn("PorcentajeMoratorio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeMoratorio)
            Me.columnPesoTotal = New Global.System.Data.DataColumn("PesoTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoTotal)
            Me.columnidFactura.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnPorcentajeDescuento.AllowDBNull = false
            Me.columnSubTotalAntesDescuento.AllowDBNull = false
            Me.columnImporteIVA.AllowDBNull = false
            Me.columnCantidad.AllowDBNull = false
            Me.columnPrecioFinal.AllowDBNull = false
            Me.columnPrecioInicial.AllowDBNull = false
            Me.columnDetallePorcentajeDescuento.AllowDBNull = false
            Me.columnDetalleImporteIVA.AllowDBNull = false
            Me.columnidTipoDocumento.AllowDBNull = false
            Me.columnTipoDocumento.AllowDBNull = false
            Me.columnNumeroCliente.AllowDBNull = false
            Me.columnRFCEmisor.AllowDBNull = false
            Me.columnMoneda.AllowDBNull = false
            Me.columnFamilia.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
