Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPBuscarTallaColorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SPBuscarTallaColorDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPFacturaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnSerieCertificado As Global.System.Data.DataColumn
        
        Private columnCadenaOriginal As Global.System.Data.DataColumn
        
        Private columnCadenaOriginalTFD As Global.System.Data.DataColumn
        
        Private columnSelloDigital As Global.System.Data.DataColumn
        
        Private columnPorcentajeDescuento As Global.System.Data.DataColumn
        
        Private columnSubTotalAntesDescuento As Global.System.Data.DataColumn
        
        Private columnImporteDescuento As Global.System.Data.DataColumn
        
        Private columnSubTotalConDescuento As Global.System.Data.DataColumn
        
        Private columnImporteIVA As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnDatosEnvio As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPrecioFinal As Global.System.Data.DataColumn
        
        Private columnPrecioInicial As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnDetallePorcentajeDescuento As Global.System.Data.DataColumn
        
        Private columnDetalleImporteIVA As Global.System.Data.DataColumn
        
        Private columnIEPSDetalle As Global.System.Data.DataColumn
        
        Private columnTara As Global.System.Data.DataColumn
        
        Private columnSubTotalSinDescuentoDetalle As Global.System.Data.DataColumn
        
        Private columnSubTotalConDescuentoDetalle As Global.System.Data.DataColumn
        
        Private columnTotalDetalle As Global.System.Data.DataColumn
        
        Private columnClienteNombre As Global.System.Data.DataColumn
        
        Private columnDireccionCliente As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnDireccionEmisor As Global.System.Data.DataColumn
        
        Private columnDireccionEmisorCorta As Global.System.Data.DataColumn
        
        Private columnEmisorTelefonos As Global.System.Data.DataColumn
        
        Private columnEmisoremail As Global.System.Data.DataColumn
        
        Private columnEmisorPaginaWeb As Global.System.Data.DataColumn
        
        Private columnProducto As Global.System.Data.DataColumn
        
        Private columnObservacionesProducto As Global.System.Data.DataColumn
        
        Private columnUnidadMedida As Global.System.Data.DataColumn
        
        Private columnLogotipo As Global.System.Data.DataColumn
        
        Private columnidTipoDocumento As Global.System.Data.DataColumn
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnTotalLetras As Global.System.Data.DataColumn
        
        Private columnExpedicionDireccion As Global.System.Data.DataColumn
        
        Private columnLeyenda As Global.System.Data.DataColumn
        
        Private columnRetencionIVA As Global.System.Data.DataColumn
        
        Private columnRetencionISR As Global.System.Data.DataColumn
        
        Private columnImporteIEPS As Global.System.Data.DataColumn
        
        Private columnImporteIMCD As Global.System.Data.DataColumn
        
        Private columnImporteISSH As Global.System.Data.DataColumn
        
        Private columnIdentificador As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnMunicipio As Global.System.Data.DataColumn
        
        Private columnLocalidad As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnFormaPago As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnFechaSAT As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        Private columnSelloSAT As Global.System.Data.DataColumn
        
        Private columnnoCertificadoSAT As Global.System.Data.DataColumn
        
        Private columnFechaTimbrado As Global.System.Data.DataColumn
        
        Private columnCodigoBarras As Global.System.Data.DataColumn
        
        Private columnTipoCambio As Global.System.Data.DataColumn
        
        Private columnNumCtaPago As Global.System.Data.DataColumn
        
        Private columnRegimenFiscal As Global.System.Data.DataColumn
        
        Private columnnombreAlumno As Global.System.Data.DataColumn
        
        Private columnCURP As Global.System.Data.DataColumn
        
        Private columnautRVOE As Global.System.Data.DataColumn
        
        Private columnnivelEducativo As Global.System.Data.DataColumn
        
        Private columnComplementoAduana As Global.System.Data.DataColumn
        
        Private columnComplementoFechaPedimento As Global.System.Data.DataColumn
        
        Private columnComplementoPedimento As Global.System.Data.DataColumn
        
        Private columnLugarExpedicion33 As Global.System.Data.DataColumn
        
        Private columnLugarExpedicion As Global.System.Data.DataColumn
        
        Private columnEstatus As Global.System.Data.DataColumn
        
        Private columnIva As Global.System.Data.DataColumn
        
        Private columnPropina As Global.System.Data.DataColumn
        
        Private columnCondicionesPago As Global.System.Data.DataColumn
        
        Private columnIEPSProducto As Global.System.Data.DataColumn
        
        Private columnAlias As Global.System.Data.DataColumn
        
        Private columnPorcientoRetIva As Global.System.Data.DataColumn
        
        Private columnPorcientoRetISR As Global.System.Data.DataColumn
        
        Private columnPorcientoRetIvaDetalle As Global.System.Data.DataColumn
        
        Private columnPorcientoRetISRDetalle As Global.System.Data.DataColumn
        
        Private columnPorcientoIVADetalle As Global.System.Data.DataColumn
        
        Private columnPorcientoIEPSDetalle As Global.System.Data.DataColumn
        
        Private columnNombreUsuario As Global.System.Data.DataColumn
        
        Private columnMensajeFactura As Global.System.Data.DataColumn
        
        Private columnCuentaPredial As Global.System.Data.DataColumn
        
        Private columnPrecioConIVA As Global.System.Data.DataColumn
        
        Private columnNumeroCliente As Global.System.Data.DataColumn
        
        Private columnCodigoComisionista As Global.System.Data.DataColumn
        
        Private columnNombreVendedor As Global.System.Data.DataColumn
        
        Private columnBanco As Global.System.Data.DataColumn
        
        Private columnCuentaBanco As Global.System.Data.DataColumn
        
        Private columnCLABEBanco As Global.System.Data.DataColumn
        
        Private columnRetIvaDetalle As Global.System.Data.DataColumn
        
        Private columnISRDetalle As Global.System.Data.DataColumn
        
        Private columnSaldoCliente As Global.System.Data.DataColumn
        
        Private columnUltimoCobroCliente As Global.System.Data.DataColumn
        
        Private columnDecimalesCantidad As Global.System.Data.DataColumn
        
        Private columnDecimalesPrecio As Global.System.Data.DataColumn
        
        Private columnImprimeDetallePaquete As Global.System.Data.DataColumn
        
        Private columnNotariaEscritura As Global.System.Data.DataColumn
        
        Private columnDescripcionRetencionUno As Global.System.Data.DataColumn
        
        Private columnImporteRetencionUno As Global.System.Data.DataColumn
        
        Private columnDescripcionRetencionDos As Global.System.Data.DataColumn
        
        Private columnImporteRetencionDos As Global.System.Data.DataColumn
        
        Private columnTasaRetencionUno As Global.System.Data.DataColumn
        
        Private columnTasaRetencionDos As Global.System.Data.DataColumn
        
        Private columnNombreCliente As Global.System.Data.DataColumn
        
        Private columnRFCCliente As Global.System.Data.DataColumn
        
        Private columnCalleCliente As Global.System.Data.DataColumn
        
        Private columnNumeroExteriorCliente As Global.System.Data.DataColumn
        
        Private columnNumeroInteriorCliente As Global.System.Data.DataColumn
        
        Private columnColoniaCliente As Global.System.Data.DataColumn
        
        Private columnLocalidadCliente As Global.System.Data.DataColumn
        
        Private columnMunicipioCliente As Global.System.Data.DataColumn
        
        Private columnEstadoCliente As Global.System.Data.DataColumn
        
        Private columnPaisCliente As Global.System.Data.DataColumn
        
        Private columnCodigoPostalCliente As Global.System.Data.DataColumn
        
        Private columnNumeroAutorizacionComplementoDonat As Global.System.Data.DataColumn
        
        Private columnfechaAutorizacionComplementoDonat As Global.System.Data.DataColumn
        
        Private columnleyendaComplementoDonat As Global.System.Data.DataColumn
        
        Private columnNumPerLicoAutComplementoConst As Global.System.Data.DataColumn
        
        Private columnCalleComplementoConst As Global.System.Data.DataColumn
        
        Private columnNoExteriorComplementoConst As Global.System.Data.DataColumn
        
        Private columnNoInteriorComplementoConst As Global.System.Data.DataColumn
        
        Private columnColoniaComplementoConst As Global.System.Data.DataColumn
        
        Private columnLocalidadComplementoConst As Global.System.Data.DataColumn
        
        Private columnReferenciaComplementoConst As Global.System.Data.DataColumn
        
        Private columnMunicipioComplementoConst As Global.System.Data.DataColumn
        
        Private columnEstadoComplementoConst As Global.System.Data.DataColumn
        
        Private columnCodigoPostalComplementoConst As Global.System.Data.DataColumn
        
        Private columnNoSeries As Global.System.Data.DataColumn
        
        Private columnPorcientoIEPSDetalle1 As Global.System.Data.DataColumn
        
        Private columnINETipoProceso As Global.System.Data.DataColumn
        
        Private columnINETipoComite As Global.System.Data.DataColumn
        
        Private columnINEidContabilidad As Global.System.Data.DataColumn
        
        Private columnINEClaveEntidad As Global.System.Data.DataColumn
        
        Private columnINEAmbito As Global.System.Data.DataColumn
        
        Private columnINEidContabilidadEntidad As Global.System.Data.DataColumn
        
        Private columnDescImpLocalTrasladado As Global.System.Data.DataColumn
        
        Private columnRFCEmisor As Global.System.Data.DataColumn
        
        Private columnFechaCaducidad As Global.System.Data.DataColumn
        
        Private columnDatosLotes As Global.System.Data.DataColumn
        
        Private columnPFICClaveVehicular As Global.System.Data.DataColumn
        
        Private columnPFICPlaca As Global.System.Data.DataColumn
        
        Private columnPFICRFCPF As Global.System.Data.DataColumn
        
        Private columnUsoCFDi As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnClaveProdServ As Global.System.Data.DataColumn
        
        Private columnRemitente As Global.System.Data.DataColumn
        
        Private columnDomicilioRemitente As Global.System.Data.DataColumn
        
        Private columnRFCremitente As Global.System.Data.DataColumn
        
        Private columnDestinatario As Global.System.Data.DataColumn
        
        Private columnDomicilioDestinatario As Global.System.Data.DataColumn
        
        Private columnRFCDestinatario As Global.System.Data.DataColumn
        
        Private columnConductor As Global.System.Data.DataColumn
        
        Private columnPlacas As Global.System.Data.DataColumn
        
        Private columnOrdenCompra As Global.System.Data.DataColumn
        
        Private columnReferencia As Global.System.Data.DataColumn
        
        Private columnPartida As Global.System.Data.DataColumn
        
        Private columnPlanta As Global.System.Data.DataColumn
        
        Private columnTipoComprobante As Global.System.Data.DataColumn
        
        Private columnRFC_PAC As Global.System.Data.DataColumn
        
        Private columnMostrarIVA As Global.System.Data.DataColumn
        
        Private columnFamilia As Global.System.Data.DataColumn
        
        Private columnSubFamilia As Global.System.Data.DataColumn
        
        Private columnFechaInicialContrato As Global.System.Data.DataColumn
        
        Private columnFechaFinalContrato As Global.System.Data.DataColumn
        
        Private columnImagenProducto As Global.System.Data.DataColumn
        
        Private columnCodigoCliente As Global.System.Data.DataColumn
        
        Private columnDiasCreditoCliente As Global.System.Data.DataColumn
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnDireccionEntrega As Global.System.Data.DataColumn
        
        Private columnPlacasHolograma As Global.System.Data.DataColumn
        
        Private columnFolioHolograma As Global.System.Data.DataColumn
        
        Private columnObservacionesCliente As Global.System.Data.DataColumn
        
        Private columnISSHDetalle As Global.System.Data.DataColumn
        
        Private columnFolioAutoFactura As Global.System.Data.DataColumn
        
        Private columnFechaVencimientoCredito As Global.System.Data.DataColumn
        
        Private columnPorcentajeMoratorio As Global.System.Data.DataColumn
        
        Private columnPesoTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPFactura"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerieCertificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieCertificado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CadenaOriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaOriginal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CadenaOriginalTFDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaOriginalTFD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SelloDigitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloDigital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcentajeDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubTotalAntesDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalAntesDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubTotalConDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalConDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatosEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatosEnvio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioFinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioInicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetallePorcentajeDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetallePorcentajeDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetalleImporteIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetalleImporteIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IEPSDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIEPSDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubTotalSinDescuentoDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalSinDescuentoDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubTotalConDescuentoDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalConDescuentoDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionEmisorCortaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionEmisorCorta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorTelefonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorTelefonos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisoremailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisoremail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorPaginaWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorPaginaWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnidadMedidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidadMedida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogotipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogotipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idTipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalLetrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalLetras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExpedicionDireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpedicionDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeyendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeyenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RetencionIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetencionIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RetencionISRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetencionISR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteIEPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIEPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteIMCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIMCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteISSHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteISSH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetodoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodoPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SelloSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property noCertificadoSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnoCertificadoSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaTimbradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaTimbrado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBarras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoCambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCambio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumCtaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCtaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegimenFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimenFiscal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nombreAlumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombreAlumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property autRVOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnautRVOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nivelEducativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnivelEducativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComplementoAduanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplementoAduana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComplementoFechaPedimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplementoFechaPedimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComplementoPedimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplementoPedimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LugarExpedicion33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugarExpedicion33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LugarExpedicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugarExpedicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CondicionesPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondicionesPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IEPSProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIEPSProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetISRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetISR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetIvaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetIvaDetalle
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SPFacturaRowChanging As SPFacturaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SPFacturaRowChanged As SPFacturaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SPFacturaRowDeleting As SPFacturaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SPFacturaRowDeleted As SPFacturaRowChangeEventHandler
        
    End Class
    
End Class
