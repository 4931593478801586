Option Strict Off
Option Explicit On

Partial Public Class dsNotario
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaNotariaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnTipoCambio = New Global.System.Data.DataColumn("TipoCambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnNumCtaPago = New Global.System.Data.DataColumn("NumCtaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCtaPago)
            Me.columnRegimenFiscal = New Global.System.Data.DataColumn("RegimenFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenFiscal)
            Me.columnLugarExpedicion = New Global.System.Data.DataColumn("LugarExpedicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugarExpedicion)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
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
            Me.columnNombreUsuario = New Global.System.Data.DataColumn("NombreUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreUsuario)
            Me.columnMensajeFactura = New Global.System.Data.DataColumn("MensajeFactura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensajeFactura)
            Me.columnCURPNotario = New Global.System.Data.DataColumn("CURPNotario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURPNotario)
            Me.columnNumNotaria = New Global.System.Data.DataColumn("NumNotaria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNotaria)
            Me.columnEntidadFederativaNotario = New Global.System.Data.DataColumn("EntidadFederativaNotario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntidadFederativaNotario)
            Me.columnAdscripcionNotario = New Global.System.Data.DataColumn("AdscripcionNotario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdscripcionNotario)
            Me.columnNotariaEscritura = New Global.System.Data.DataColumn("NotariaEscritura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotariaEscritura)
            Me.columnBanco = New Global.System.Data.DataColumn("Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanco)
            Me.columnCuentaBanco = New Global.System.Data.DataColumn("CuentaBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaBanco)
            Me.columnCLABEBanco = New Global.System.Data.DataColumn("CLABEBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLABEBanco)
            Me.columnTieneComplemento = New Global.System.Data.DataColumn("TieneComplemento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTieneComplemento)
            Me.columnTieneProvision = New Global.System.Data.DataColumn("TieneProvision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTieneProvision)
            Me.columnUsoCFDi = New Global.System.Data.DataColumn("UsoCFDi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsoCFDi)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnClaveProdServ = New Global.System.Data.DataColumn("ClaveProdServ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveProdServ)
            Me.columnPorcientoRetIva1 = New Global.System.Data.DataColumn("PorcientoRetIva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoRetIva1)
            Me.columnPorcientoRetISR1 = New Global.System.Data.DataColumn("PorcientoRetISR1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoRetISR1)
            Me.columnPorcientoRetIvaDetalle1 = New Global.System.Data.DataColumn("PorcientoRetIvaDetalle1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoRetIvaDetalle1)
            Me.columnPorcientoRetISRDetalle1 = New Global.System.Data.DataColumn("PorcientoRetISRDetalle1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoRetISRDetalle1)
            Me.columnPorcientoIVADetalle = New Global.System.Data.DataColumn("PorcientoIVADetalle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoIVADetalle)
            Me.columnPorcientoIEPSDetalle = New Global.System.Data.DataColumn("PorcientoIEPSDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcientoIEPSDetalle)
            Me.columnRetIvaDetalle = New Global.System.Data.DataColumn("RetIvaDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetIvaDetalle)
            Me.columnISRDetalle = New Global.System.Data.DataColumn("ISRDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRDetalle)
            Me.columnSerie.MaxLength = 20
            Me.columnFecha.AllowDBNull = false
            Me.columnSerieCertificado.MaxLength = 300
            Me.columnCadenaOriginal.MaxLength = 2147483647
            Me.columnCadenaOriginalTFD.MaxLength = 2147483647
            Me.columnSelloDigital.ReadOnly = true
            Me.columnSelloDigital.MaxLength = 2147483647
            Me.columnPorcentajeDescuento.AllowDBNull = false
            Me.columnSubTotalAntesDescuento.AllowDBNull = false
            Me.columnImporteDescuento.AllowDBNull = false
            Me.columnSubTotalConDescuento.ReadOnly = true
            Me.columnImporteIVA.AllowDBNull = false
            Me.columnTotal.ReadOnly = true
            Me.columnDatosEnvio.MaxLength = 500
            Me.columnCantidad.AllowDBNull = false
            Me.columnPrecioFinal.AllowDBNull = false
            Me.columnPrecioInicial.AllowDBNull = false
            Me.columnImporte.ReadOnly = true
            Me.columnDetallePorcentajeDescuento.AllowDBNull = false
            Me.columnDetalleImporteIVA.AllowDBNull = false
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
            Me.columnLugarExpedicion.ReadOnly = true
            Me.columnLugarExpedicion.MaxLength = 5
            Me.columnEstatus.AllowDBNull = false
            Me.columnEstatus.MaxLength = 1
            Me.columnIva.ReadOnly = true
            Me.columnCondicionesPago.ReadOnly = true
            Me.columnCondicionesPago.MaxLength = 100
            Me.columnIEPSProducto.ReadOnly = true
            Me.columnAlias.ReadOnly = true
            Me.columnAlias.MaxLength = 300
            Me.columnPorcientoRetIva.ReadOnly = true
            Me.columnPorcientoRetISR.ReadOnly = true
            Me.columnPorcientoRetIvaDetalle.ReadOnly = true
            Me.columnPorcientoRetISRDetalle.ReadOnly = true
            Me.columnNombreUsuario.ReadOnly = true
            Me.columnNombreUsuario.MaxLength = 65
            Me.columnMensajeFactura.ReadOnly = true
            Me.columnMensajeFactura.MaxLength = 250
            Me.columnCURPNotario.ReadOnly = true
            Me.columnCURPNotario.MaxLength = 18
            Me.columnNumNotaria.ReadOnly = true
            Me.columnEntidadFederativaNotario.ReadOnly = true
            Me.columnEntidadFederativaNotario.MaxLength = 50
            Me.columnAdscripcionNotario.ReadOnly = true
            Me.columnAdscripcionNotario.MaxLength = 255
            Me.columnNotariaEscritura.ReadOnly = true
            Me.columnNotariaEscritura.MaxLength = 50
            Me.columnBanco.ReadOnly = true
            Me.columnBanco.MaxLength = 25
            Me.columnCuentaBanco.ReadOnly = true
            Me.columnCuentaBanco.MaxLength = 25
            Me.columnCLABEBanco.ReadOnly = true
            Me.columnCLABEBanco.MaxLength = 25
            Me.columnTieneComplemento.ReadOnly = true
            Me.columnTieneProvision.ReadOnly = true
            Me.columnUsoCFDi.ReadOnly = true
            Me.columnUsoCFDi.MaxLength = 104
            Me.columnMoneda.MaxLength = 10
            Me.columnClaveProdServ.ReadOnly = true
            Me.columnClaveProdServ.MaxLength = 161
            Me.columnPorcientoRetIva1.ReadOnly = true
            Me.columnPorcientoRetISR1.ReadOnly = true
            Me.columnPorcientoRetIvaDetalle1.ReadOnly = true
            Me.columnPorcientoRetISRDetalle1.ReadOnly = true
            Me.columnPorcientoIVADetalle.ReadOnly = true
            Me.columnPorcientoIVADetalle.MaxLength = 10
            Me.columnPorcientoIEPSDetalle.ReadOnly = true
            Me.columnRetIvaDetalle.ReadOnly = true
            Me.columnISRDetalle.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPFacturaNotariaRow() As SPFacturaNotariaRow
            Return CType(Me.NewRow,SPFacturaNotariaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPFacturaNotariaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPFacturaNotariaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPFacturaNotariaRowChanged(Me, New SPFacturaNotariaRowChangeEvent(CType(e.Row,SPFacturaNotariaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPFacturaNotariaRowChanging(Me, New SPFacturaNotariaRowChangeEvent(CType(e.Row,SPFacturaNotariaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPFacturaNotariaRowDeleted(Me, New SPFacturaNotariaRowChangeEvent(CType(e.Row,SPFacturaNotariaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPFacturaNotariaRowDeleting(Me, New SPFacturaNotariaRowChangeEvent(CType(e.Row,SPFacturaNotariaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPFacturaNotariaRow(ByVal row As SPFacturaNotariaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
