Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetISRDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetISRDetalle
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
        Public ReadOnly Property CuentaPredialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaPredial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioConIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoComisionistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoComisionista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreVendedor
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaldoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UltimoCobroClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimoCobroCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecimalesCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecimalesCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecimalesPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecimalesPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImprimeDetallePaqueteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimeDetallePaquete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotariaEscrituraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotariaEscritura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionRetencionUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionRetencionUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteRetencionUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteRetencionUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionRetencionDosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionRetencionDos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteRetencionDosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteRetencionDos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TasaRetencionUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasaRetencionUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TasaRetencionDosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasaRetencionDos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalleClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalleCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroExteriorClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroExteriorCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroInteriorClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroInteriorCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColoniaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColoniaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalidadClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidadCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MunicipioClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipioCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaisClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaisCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoPostalClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPostalCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroAutorizacionComplementoDonatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroAutorizacionComplementoDonat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechaAutorizacionComplementoDonatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechaAutorizacionComplementoDonat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property leyendaComplementoDonatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleyendaComplementoDonat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumPerLicoAutComplementoConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumPerLicoAutComplementoConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalleComplementoConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalleComplementoConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoExteriorComplementoConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoExteriorComplementoConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoInteriorComplementoConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoInteriorComplementoConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColoniaComplementoConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColoniaComplementoConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalidadComplementoConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidadComplementoConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferenciaComplementoConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenciaComplementoConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MunicipioComplementoConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipioComplementoConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoComplementoConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoComplementoConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoPostalComplementoConstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPostalComplementoConst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoSeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoSeries
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoIEPSDetalle1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoIEPSDetalle1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INETipoProcesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINETipoProceso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INETipoComiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINETipoComite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INEidContabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINEidContabilidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INEClaveEntidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINEClaveEntidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INEAmbitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINEAmbito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INEidContabilidadEntidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINEidContabilidadEntidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescImpLocalTrasladadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescImpLocalTrasladado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaCaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCaducidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatosLotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatosLotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PFICClaveVehicularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFICClaveVehicular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PFICPlacaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFICPlaca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PFICRFCPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFICRFCPF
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
        Public ReadOnly Property RemitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomicilioRemitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomicilioRemitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCremitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCremitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomicilioDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomicilioDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConductorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConductor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlacasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrdenCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdenCompra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlantaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoComprobante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFC_PACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC_PAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MostrarIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaInicialContratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicialContrato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaFinalContratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinalContrato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImagenProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagenProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiasCreditoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasCreditoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionEntrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlacasHologramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacasHolograma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioHologramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolioHolograma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISSHDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISSHDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioAutoFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolioAutoFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaVencimientoCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaVencimientoCredito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcentajeMoratorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeMoratorio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PesoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesoTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPFacturaRow
            Get
                Return CType(Me.Rows(index),SPFacturaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPFacturaRow(ByVal row As SPFacturaRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
