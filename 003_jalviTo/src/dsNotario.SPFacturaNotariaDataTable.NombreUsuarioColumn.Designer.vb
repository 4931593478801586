Partial Public Class dsNotario
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaNotariaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MensajeFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMensajeFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURPNotarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURPNotario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumNotariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumNotaria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntidadFederativaNotarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntidadFederativaNotario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdscripcionNotarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdscripcionNotario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotariaEscrituraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotariaEscritura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CuentaBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLABEBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLABEBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TieneComplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTieneComplemento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TieneProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTieneProvision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsoCFDiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsoCFDi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveProdServColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveProdServ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetIva1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetISR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetISR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetIvaDetalle1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetIvaDetalle1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetISRDetalle1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetISRDetalle1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoIVADetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoIVADetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoIEPSDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoIEPSDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RetIvaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetIvaDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISRDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPFacturaNotariaRow
            Get
                Return CType(Me.Rows(index),SPFacturaNotariaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPFacturaNotariaRow(ByVal row As SPFacturaNotariaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturaNotariaRow(ByVal Serie As String, ByVal Folio As Integer, ByVal Fecha As Date, ByVal SerieCertificado As String, ByVal CadenaOriginal As String, ByVal CadenaOriginalTFD As String, ByVal SelloDigital As String, ByVal PorcentajeDescuento As Decimal, ByVal SubTotalAntesDescuento As Decimal, ByVal ImporteDescuento As Decimal, ByVal SubTotalConDescuento As Decimal, ByVal ImporteIVA As Decimal, ByVal Total As Decimal, ByVal DatosEnvio As String, ByVal Cantidad As Decimal, ByVal PrecioFinal As Decimal, ByVal PrecioInicial As Decimal, ByVal Importe As Decimal, ByVal DetallePorcentajeDescuento As Decimal, ByVal DetalleImporteIVA As Decimal, ByVal IEPSDetalle As Decimal, ByVal SubTotalSinDescuentoDetalle As Decimal, ByVal SubTotalConDescuentoDetalle As Decimal, ByVal TotalDetalle As Decimal, ByVal ClienteNombre As String, ByVal DireccionCliente As String, ByVal EmisorNombre As String, ByVal DireccionEmisor As String, ByVal EmisorTelefonos As String, ByVal Emisoremail As String, ByVal EmisorPaginaWeb As String, ByVal Producto As String, ByVal ObservacionesProducto As String, ByVal UnidadMedida As String, ByVal Logotipo() As Byte, ByVal idTipoDocumento As Integer, ByVal TipoDocumento As String, ByVal TotalLetras As String, ByVal ExpedicionDireccion As String, ByVal Leyenda As String, ByVal RetencionIVA As Decimal, ByVal RetencionISR As Decimal, ByVal ImporteIEPS As Decimal, ByVal ImporteIMCD As Decimal, ByVal ImporteISSH As Decimal, ByVal Identificador As String, ByVal Modelo As String, ByVal Municipio As String, ByVal Localidad As String, ByVal Estado As String, ByVal FormaPago As String, ByVal MetodoPago As String, ByVal FechaSAT As Date, ByVal UUID As String, ByVal SelloSAT As String, ByVal noCertificadoSAT As String, ByVal FechaTimbrado As String, ByVal CodigoBarras() As Byte, ByVal IvaVigente As Decimal, ByVal RetencionIvaVigente As Decimal, ByVal RetencionISRVigente As Decimal, ByVal TipoCambio As Decimal, ByVal NumCtaPago As String, ByVal RegimenFiscal As String, ByVal LugarExpedicion As String, ByVal Estatus As String, ByVal Iva As Decimal, ByVal CondicionesPago As String, ByVal IEPSProducto As Decimal, ByVal _Alias As String, ByVal PorcientoRetIva As Decimal, ByVal PorcientoRetISR As Decimal, ByVal PorcientoRetIvaDetalle As Decimal, ByVal PorcientoRetISRDetalle As Decimal, ByVal NombreUsuario As String, ByVal MensajeFactura As String, ByVal CURPNotario As String, ByVal NumNotaria As Integer, ByVal EntidadFederativaNotario As String, ByVal AdscripcionNotario As String, ByVal NotariaEscritura As String, ByVal Banco As String, ByVal CuentaBanco As String, ByVal CLABEBanco As String, ByVal TieneComplemento As Integer, ByVal TieneProvision As Integer, ByVal UsoCFDi As String, ByVal Moneda As String, ByVal ClaveProdServ As String, ByVal PorcientoRetIva1 As Decimal, ByVal PorcientoRetISR1 As Decimal, ByVal PorcientoRetIvaDetalle1 As Decimal, ByVal PorcientoRetISRDetalle1 As Decimal, ByVal PorcientoIVADetalle As String, ByVal PorcientoIEPSDetalle As Decimal, ByVal RetIvaDetalle As Decimal, ByVal ISRDetalle As Decimal) As SPFacturaNotariaRow
            Dim rowSPFacturaNotariaRow As SPFacturaNotariaRow = CType(Me.NewRow,SPFacturaNotariaRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Folio, Fecha, SerieCertificado, CadenaOriginal, CadenaOriginalTFD, SelloDigital, PorcentajeDescuento, SubTotalAntesDescuento, ImporteDescuento, SubTotalConDescuento, ImporteIVA, Total, DatosEnvio, Cantidad, PrecioFinal, PrecioInicial, Importe, DetallePorcentajeDescuento, DetalleImporteIVA, IEPSDetalle, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, TotalDetalle, ClienteNombre, DireccionCliente, EmisorNombre, DireccionEmisor, EmisorTelefonos, Emisoremail, EmisorPaginaWeb, Producto, ObservacionesProducto, UnidadMedida, Logotipo, idTipoDocumento, TipoDocumento, TotalLetras, ExpedicionDireccion, Leyenda, RetencionIVA, RetencionISR, ImporteIEPS, ImporteIMCD, ImporteISSH, Identificador, Modelo, Municipio, Localidad, Estado, FormaPago, MetodoPago, FechaSAT, UUID, SelloSAT, noCertificadoSAT, FechaTimbrado, CodigoBarras, IvaVigente, RetencionIvaVigente, RetencionISRVigente, TipoCambio, NumCtaPago, RegimenFiscal, LugarExpedicion, Estatus, Iva, CondicionesPago, IEPSProducto, _Alias, PorcientoRetIva, PorcientoRetISR, PorcientoRetIvaDetalle, PorcientoRetISRDetalle, NombreUsuario, MensajeFactura, CURPNotario, NumNotaria, EntidadFederativaNotario, AdscripcionNotario, NotariaEscritura, Banco, CuentaBanco, CLABEBanco, TieneComplemento, TieneProvision, UsoCFDi, Moneda, ClaveProdServ, PorcientoRetIva1, PorcientoRetISR1, PorcientoRetIvaDetalle1, PorcientoRetISRDetalle1, PorcientoIVADetalle, PorcientoIEPSDetalle, RetIvaDetalle, ISRDetalle}
            rowSPFacturaNotariaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturaNotariaRow)
            Return rowSPFacturaNotariaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturaNotariaDataTable = CType(MyBase.Clone,SPFacturaNotariaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturaNotariaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnNumCtaPago = MyBase.Columns("NumCtaPago")
            Me.columnRegimenFiscal = MyBase.Columns("RegimenFiscal")
            Me.columnLugarExpedicion = MyBase.Columns("LugarExpedicion")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnCondicionesPago = MyBase.Columns("CondicionesPago")
            Me.columnIEPSProducto = MyBase.Columns("IEPSProducto")
            Me.columnAlias = MyBase.Columns("Alias")
            Me.columnPorcientoRetIva = MyBase.Columns("PorcientoRetIva")
            Me.columnPorcientoRetISR = MyBase.Columns("PorcientoRetISR")
            Me.columnPorcientoRetIvaDetalle = MyBase.Columns("PorcientoRetIvaDetalle")
            Me.columnPorcientoRetISRDetalle = MyBase.Columns("PorcientoRetISRDetalle")
            Me.columnNombreUsuario = MyBase.Columns("NombreUsuario")
            Me.columnMensajeFactura = MyBase.Columns("MensajeFactura")
            Me.columnCURPNotario = MyBase.Columns("CURPNotario")
            Me.columnNumNotaria = MyBase.Columns("NumNotaria")
            Me.columnEntidadFederativaNotario = MyBase.Columns("EntidadFederativaNotario")
            Me.columnAdscripcionNotario = MyBase.Columns("AdscripcionNotario")
            Me.columnNotariaEscritura = MyBase.Columns("NotariaEscritura")
            Me.columnBanco = MyBase.Columns("Banco")
            Me.columnCuentaBanco = MyBase.Columns("CuentaBanco")
            Me.columnCLABEBanco = MyBase.Columns("CLABEBanco")
            Me.columnTieneComplemento = MyBase.Columns("TieneComplemento")
            Me.columnTieneProvision = MyBase.Columns("TieneProvision")
            Me.columnUsoCFDi = MyBase.Columns("UsoCFDi")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnClaveProdServ = MyBase.Columns("ClaveProdServ")
            Me.columnPorcientoRetIva1 = MyBase.Columns("PorcientoRetIva1")
            Me.columnPorcientoRetISR1 = MyBase.Columns("PorcientoRetISR1")
            Me.columnPorcientoRetIvaDetalle1 = MyBase.Columns("PorcientoRetIvaDetalle1")
            Me.columnPorcientoRetISRDetalle1 = MyBase.Columns("PorcientoRetISRDetalle1")
            Me.columnPorcientoIVADetalle = MyBase.Columns("PorcientoIVADetalle")
            Me.columnPorcientoIEPSDetalle = MyBase.Columns("PorcientoIEPSDetalle")
            Me.columnRetIvaDetalle = MyBase.Columns("RetIvaDetalle")
            Me.columnISRDetalle = MyBase.Columns("ISRDetalle")
        End Sub
        
    End Class
    
End Class
