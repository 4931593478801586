Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaAduanaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnLogotipo = New Global.System.Data.DataColumn("Logotipo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnFechaSAT = New Global.System.Data.DataColumn("FechaSAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSAT)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            Me.columnSelloSAT = New Global.System.Data.DataColumn("SelloSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloSAT)
            Me.columnnoCertificadoSAT = New Global.System.Data.DataColumn("noCertificadoSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoCertificadoSAT)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTimbrado)
            Me.columnCodigoBarras = New Global.System.Data.DataColumn("CodigoBarras", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBarras)
            Me.columnIvaVigente = New Global.System.Data.DataColumn("IvaVigente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaVigente)
            Me.columnRetencionIvaVigente = New Global.System.Data.DataColumn("RetencionIvaVigente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionIvaVigente)
            Me.columnRetencionISRVigente = New Global.System.Data.DataColumn("RetencionISRVigente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionISRVigente)
            Me.columnCedula = New Global.System.Data.DataColumn("Cedula", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCedula)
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
            Me.columnAlias.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "AliasColumn")
            Me.columnAlias.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnAlias")
            Me.columnAlias.ExtendedProperties.Add("Generator_UserColumnName", "Alias")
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
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnUltimoCobroCliente = New Global.System.Data.DataColumn("UltimoCobroCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimoCobroCliente)
            Me.columnDecimalesCantidad = New Global.System.Data.DataColumn("DecimalesCantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimalesCantidad)
            Me.columnDecimalesPrecio = New Global.System.Data.DataColumn("DecimalesPrecio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimalesPrecio)
            Me.columnImprimeDetallePaquete = New Global.System.Data.DataColumn("ImprimeDetallePaquete", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprimeDetallePaquete)
            Me.columnPorcientoIEPSDetalle1 = New Global.System.Data.DataColumn("PorcientoIEPSDetalle1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoIEPSDetalle1)
            Me.columnRFCEmisor = New Global.System.Data.DataColumn("RFCEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCEmisor)
            Me.columnUsoCFDi = New Global.System.Data.DataColumn("UsoCFDi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsoCFDi)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnClaveProdServ = New Global.System.Data.DataColumn("ClaveProdServ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveProdServ)
            Me.columnTipoComprobante = New Global.System.Data.DataColumn("TipoComprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoComprobante)
            Me.columnRFC_PAC = New Global.System.Data.DataColumn("RFC_PAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC_PAC)
            Me.columnTrafico = New Global.System.Data.DataColumn("Trafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrafico)
            Me.columnPedimento = New Global.System.Data.DataColumn("Pedimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedimento)
            Me.columnFechaPedimento = New Global.System.Data.DataColumn("FechaPedimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaPedimento)
            Me.columnEmbarcadoPor = New Global.System.Data.DataColumn("EmbarcadoPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmbarcadoPor)
            Me.columnBultos = New Global.System.Data.DataColumn("Bultos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBultos)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnMercancia = New Global.System.Data.DataColumn("Mercancia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMercancia)
            Me.columnProveedor = New Global.System.Data.DataColumn("Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnTipoOperacion = New Global.System.Data.DataColumn("TipoOperacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOperacion)
            Me.columnImporteTotal = New Global.System.Data.DataColumn("ImporteTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteTotal)
            Me.columnTipoCambioPed = New Global.System.Data.DataColumn("TipoCambioPed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambioPed)
            Me.columnConceptoUno = New Global.System.Data.DataColumn("ConceptoUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoUno)
            Me.columnConceptoDos = New Global.System.Data.DataColumn("ConceptoDos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoDos)
            Me.columnConceptoTres = New Global.System.Data.DataColumn("ConceptoTres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoTres)
            Me.columnConceptoCuatro = New Global.System.Data.DataColumn("ConceptoCuatro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoCuatro)
            Me.columnImporteUno = New Global.System.Data.DataColumn("ImporteUno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteUno)
            Me.columnImporteDos = New Global.System.Data.DataColumn("ImporteDos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteDos)
            Me.columnImporteTres = New Global.System.Data.DataColumn("ImporteTres", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteTres)
            Me.columnImporteCuatro = New Global.System.Data.DataColumn("ImporteCuatro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCuatro)
            Me.columnRemesa = New Global.System.Data.DataColumn("Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemesa)
            Me.columnGMasterGHouse = New Global.System.Data.DataColumn("GMasterGHouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGMasterGHouse)
            Me.columnClienteImporteUno = New Global.System.Data.DataColumn("ClienteImporteUno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteImporteUno)
            Me.columnClienteImporteDos = New Global.System.Data.DataColumn("ClienteImporteDos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteImporteDos)
            Me.columnClienteImporteTres = New Global.System.Data.DataColumn("ClienteImporteTres", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteImporteTres)
            Me.columnClienteImporteCuatro = New Global.System.Data.DataColumn("ClienteImporteCuatro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteImporteCuatro)
            Me.columnFacturaUno = New Global.System.Data.DataColumn("FacturaUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturaUno)
            Me.columnFacturaDos = New Global.System.Data.DataColumn("FacturaDos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturaDos)
            Me.columnFacturaTres = New Global.System.Data.DataColumn("FacturaTres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturaTres)
            Me.columnFacturaCuatro = New Global.System.Data.DataColumn("FacturaCuatro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturaCuatro)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidFactura}, true))
            Me.columnidFactura.AutoIncrement = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnidFactura.ReadOnly = true
            Me.columnidFactura.Unique = true
            Me.columnSerie.MaxLength = 20
            Me.columnFecha.AllowDBNull = false
            Me.columnSerieCertificado.MaxLength = 300
            Me.columnCadenaOriginal.MaxLength = 2147483647
            Me.columnCadenaOriginalTFD.MaxLength = 2147483647
            Me.columnSelloDigital.ReadOnly = true
            Me.columnSelloDigital.MaxLength = 2147483647
            Me.columnPorcentajeDescuento.AllowDBNull = false
            Me.columnSubTotalAntesDescuento.AllowDBNull = false
            Me.columnImporteDescuento.ReadOnly = true
            Me.columnImporteIVA.AllowDBNull = false
            Me.columnDatosEnvio.MaxLength = 500
            Me.columnCantidad.AllowDBNull = false
            Me.columnPrecioFinal.AllowDBNull = false
            Me.columnPrecioInicial.AllowDBNull = false
            Me.columnImporte.ReadOnly = true
            Me.columnDetallePorcentajeDescuento.AllowDBNull = false
            Me.columnDetalleImporteIVA.AllowDBNull = false
            Me.columnTara.ReadOnly = true
            Me.columnSubTotalSinDescuentoDetalle.ReadOnly = true
            Me.columnSubTotalConDescuentoDetalle.ReadOnly = true
            Me.columnTotalDetalle.ReadOnly = true
            Me.columnClienteNombre.ReadOnly = true
            Me.columnClienteNombre.MaxLength = 300
            Me.columnDireccionCliente.ReadOnly = true
            Me.columnDireccionCliente.MaxLength = 2147483647
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnDireccionEmisor.ReadOnly = true
            Me.columnDireccionEmisor.MaxLength = 2147483647
            Me.columnEmisorTelefonos.MaxLength = 100
            Me.columnEmisoremail.MaxLength = 100
            Me.columnEmisorPaginaWeb.MaxLength = 100
            Me.columnProducto.AllowDBNull = false
            Me.columnProducto.MaxLength = 1000
            Me.columnObservacionesProducto.ReadOnly = true
            Me.columnObservacionesProducto.MaxLength = 1000
            Me.columnUnidadMedida.ReadOnly = true
            Me.columnUnidadMedida.MaxLength = 204
            Me.columnidTipoDocumento.AllowDBNull = false
            Me.columnTipoDocumento.AllowDBNull = false
            Me.columnTipoDocumento.MaxLength = 50
            Me.columnTotalLetras.MaxLength = 2147483647
            Me.columnExpedicionDireccion.ReadOnly = true
            Me.columnExpedicionDireccion.MaxLength = 2147483647
            Me.columnLeyenda.ReadOnly = true
            Me.columnLeyenda.MaxLength = 1000
            Me.columnRetencionIVA.ReadOnly = true
            Me.columnRetencionISR.ReadOnly = true
            Me.columnImporteIEPS.ReadOnly = true
            Me.columnImporteIMCD.ReadOnly = true
            Me.columnImporteISSH.ReadOnly = true
            Me.columnIdentificador.MaxLength = 50
            Me.columnModelo.ReadOnly = true
            Me.columnModelo.MaxLength = 50
            Me.columnMunicipio.MaxLength = 100
            Me.columnLocalidad.MaxLength = 100
            Me.columnEstado.MaxLength = 100
            Me.columnFormaPago.ReadOnly = true
            Me.columnFormaPago.MaxLength = 2147483647
            Me.columnMetodoPago.ReadOnly = true
            Me.columnMetodoPago.MaxLength = 2147483647
            Me.columnFechaSAT.ReadOnly = true
            Me.columnUUID.ReadOnly = true
            Me.columnUUID.MaxLength = 8000
            Me.columnSelloSAT.ReadOnly = true
            Me.columnSelloSAT.MaxLength = 2147483647
            Me.columnnoCertificadoSAT.MaxLength = 20
            Me.columnFechaTimbrado.MaxLength = 30
            Me.columnIvaVigente.ReadOnly = true
            Me.columnRetencionIvaVigente.ReadOnly = true
            Me.columnRetencionISRVigente.ReadOnly = true
            Me.columnTipoCambio.ReadOnly = true
            Me.columnNumCtaPago.ReadOnly = true
            Me.columnNumCtaPago.MaxLength = 60
            Me.columnRegimenFiscal.ReadOnly = true
            Me.columnRegimenFiscal.MaxLength = 104
            Me.columnnombreAlumno.ReadOnly = true
            Me.columnnombreAlumno.MaxLength = 150
            Me.columnCURP.ReadOnly = true
            Me.columnCURP.MaxLength = 18
            Me.columnautRVOE.ReadOnly = true
            Me.columnautRVOE.MaxLength = 10
            Me.columnnivelEducativo.ReadOnly = true
            Me.columnnivelEducativo.MaxLength = 40
            Me.columnComplementoAduana.ReadOnly = true
            Me.columnComplementoAduana.MaxLength = 100
            Me.columnComplementoFechaPedimento.ReadOnly = true
            Me.columnComplementoFechaPedimento.MaxLength = 100
            Me.columnComplementoPedimento.ReadOnly = true
            Me.columnComplementoPedimento.MaxLength = 1000
            Me.columnLugarExpedicion33.ReadOnly = true
            Me.columnLugarExpedicion33.MaxLength = 5
            Me.columnLugarExpedicion.ReadOnly = true
            Me.columnLugarExpedicion.MaxLength = 201
            Me.columnEstatus.AllowDBNull = false
            Me.columnEstatus.MaxLength = 1
            Me.columnIva.ReadOnly = true
            Me.columnPropina.ReadOnly = true
            Me.columnCondicionesPago.ReadOnly = true
            Me.columnCondicionesPago.MaxLength = 100
            Me.columnIEPSProducto.ReadOnly = true
            Me.columnAlias.ReadOnly = true
            Me.columnAlias.MaxLength = 300
            Me.columnPorcientoRetIva.ReadOnly = true
            Me.columnPorcientoRetISR.ReadOnly = true
            Me.columnPorcientoRetIvaDetalle.ReadOnly = true
            Me.columnPorcientoRetISRDetalle.ReadOnly = true
            Me.columnPorcientoIVADetalle.ReadOnly = true
            Me.columnPorcientoIVADetalle.MaxLength = 10
            Me.columnPorcientoIEPSDetalle.ReadOnly = true
            Me.columnNombreUsuario.ReadOnly = true
            Me.columnNombreUsuario.MaxLength = 65
            Me.columnMensajeFactura.ReadOnly = true
            Me.columnMensajeFactura.MaxLength = 250
            Me.columnCuentaPredial.ReadOnly = true
            Me.columnCuentaPredial.MaxLength = 100
            Me.columnPrecioConIVA.ReadOnly = true
            Me.columnNumeroCliente.AllowDBNull = false
            Me.columnCodigoComisionista.ReadOnly = true
            Me.columnCodigoComisionista.MaxLength = 20
            Me.columnNombreVendedor.ReadOnly = true
            Me.columnNombreVendedor.MaxLength = 300
            Me.columnBanco.ReadOnly = true
            Me.columnBanco.MaxLength = 25
            Me.columnCuentaBanco.ReadOnly = true
            Me.columnCuentaBanco.MaxLength = 25
            Me.columnCLABEBanco.ReadOnly = true
            Me.columnCLABEBanco.MaxLength = 25
            Me.columnRetIvaDetalle.ReadOnly = true
            Me.columnISRDetalle.ReadOnly = true
            Me.columnSaldo.ReadOnly = true
            Me.columnUltimoCobroCliente.ReadOnly = true
            Me.columnUltimoCobroCliente.MaxLength = 50
            Me.columnDecimalesCantidad.ReadOnly = true
            Me.columnDecimalesPrecio.ReadOnly = true
            Me.columnImprimeDetallePaquete.ReadOnly = true
            Me.columnPorcientoIEPSDetalle1.ReadOnly = true
            Me.columnRFCEmisor.AllowDBNull = false
            Me.columnRFCEmisor.MaxLength = 13
            Me.columnUsoCFDi.ReadOnly = true
            Me.columnUsoCFDi.MaxLength = 104
            Me.columnMoneda.AllowDBNull = false
            Me.columnMoneda.MaxLength = 10
            Me.columnClaveProdServ.ReadOnly = true
            Me.columnClaveProdServ.MaxLength = 161
            Me.columnTipoComprobante.ReadOnly = true
            Me.columnTipoComprobante.MaxLength = 1
            Me.columnRFC_PAC.ReadOnly = true
            Me.columnRFC_PAC.MaxLength = 13
            Me.columnTrafico.MaxLength = 150
            Me.columnPedimento.MaxLength = 150
            Me.columnEmbarcadoPor.MaxLength = 150
            Me.columnMercancia.MaxLength = 150
            Me.columnProveedor.MaxLength = 150
            Me.columnFactura.MaxLength = 150
            Me.columnTipoOperacion.MaxLength = 150
            Me.columnConceptoUno.MaxLength = 50
            Me.columnConceptoDos.MaxLength = 50
            Me.columnConceptoTres.MaxLength = 50
            Me.columnConceptoCuatro.MaxLength = 50
            Me.columnGMasterGHouse.MaxLength = 50
            Me.columnFacturaUno.MaxLength = 50
            Me.columnFacturaDos.MaxLength = 50
            Me.columnFacturaTres.MaxLength = 50
            Me.columnFacturaCuatro.MaxLength = 50
        End Sub
        
    End Class
    
End Class
