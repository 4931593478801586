''' <summary>
''' One company's settings. Every value is a String that starts empty, and no setter converts or
''' checks its input. Callers must parse flags and numbers themselves and decide what empty means.
''' </summary>
Public Class TContaConfiguracion

    ''' <summary>
    ''' The property blocks below are in a different order from these fields. Each property reads
    ''' and writes only its own field, so the order has no effect.
    ''' </summary>
    Dim vidEmpresa As String = ""
    ''' <summary>
    ''' Held as text like every field here. CInt on the empty default throws InvalidCastException,
    ''' while Integer.TryParse returns False and leaves zero, so a quantity rounding step has to
    ''' pick one of these paths before it relies on this value.
    ''' </summary>
    Dim vDecimalesCantidad As String = ""
    Dim vDecimalesPrecio As String = ""
    ''' <summary>
    ''' A flag field accepts any text, so "1", "True" and "S" are all distinct stored values. Under
    ''' VB's default Option Compare Binary, "true" and "True" also differ, so every reader must
    ''' compare against the same spelling the writer used.
    ''' </summary>
    Dim vAplicaIVA As String = ""
    Dim vManejaSerie As String = ""
    Dim vProductosWEB As String = ""
    ''' <summary>
    ''' A class-level Dim declares a Private field. Code outside the class reaches this value only
    ''' through the matching property further down.
    ''' </summary>
    Dim vPermiteVentaNegativos As String = ""

    ''' <summary>
    ''' Default payment and condition ids are kept as plain text. They stay empty until assigned,
    ''' and nothing here checks them against a catalogue.
    ''' </summary>
    Dim vidFormaPagoDefault As String = ""
    ''' <summary>
    ''' Each default id is set on its own. Filling the payment method default leaves the payment
    ''' form and condition defaults at whatever they held, which is empty text on a fresh instance.
    ''' </summary>
    Dim vidMetodoPagoDefault As String = ""
    Dim vidCondicionesPagoDefault As String = ""
    ''' <summary>
    ''' Like the other switches, this one starts as an empty string, not Nothing, so calling Length
    ''' or Trim on a new instance works. Once a caller assigns Nothing through the setter, those
    ''' same calls throw NullReferenceException, because the value is stored as given.
    ''' </summary>
    Dim vImprimeDetallePaquete As String = ""
    Dim vSeleccionarFormatoGas As String = ""
    ''' <summary>
    ''' Copy counts are held as text. Convert them before using them as loop bounds, and allow for
    ''' the empty default.
    ''' </summary>
    Dim vCantidadCopiasTicketPedido As String = ""
    ''' <summary>
    ''' In a copy loop such as For i = 1 To CInt(value), "2" runs the body twice and "0" runs it
    ''' zero times, because the end is below the start. An empty value throws before the loop
    ''' begins.
    ''' </summary>
    Dim vCantidadCopiasTicket As String = ""
    Dim vTieneNomina As String = ""
    Dim vSNCF As String = ""
    ''' <summary>
    ''' This switch is separate from DecimalesPrecio. Setting it does not change the stored decimal
    ''' count, so any rounding that needs both must read the two properties itself.
    ''' </summary>
    Dim vRedondeaPrecio As String = ""
    Dim vTieneComplemento As String = ""
    Dim vTieneAddenda As String = ""
    Dim vTienePoliza As String = ""
    ''' <summary>
    ''' This default id is kept apart from idFormatoCFDi. Neither is derived from the other, and
    ''' both start empty.
    ''' </summary>
    Dim vidUsoCFDiDefault As String = ""
    Dim vMostrarPreciosConImpuestos As String = ""
    Dim vBusquedaPorCodigoBarras As String = ""
    Dim vLeerXMLCompras As String = ""
    Dim vCombosCliente As String = ""
    Dim vPedidosPuntoVenta As String = ""
    ''' <summary>
    ''' This field and VendedorPorUsuario are set separately, and nothing keeps them in step.
    ''' </summary>
    Dim vFolioPedidoPorUsuario As String = ""
    Dim vDescuentoPorImporte As String = ""
    ''' <summary>
    ''' Format ids are text, so "07" and "7" are different stored values. A caller that compares
    ''' them as strings sees them as unequal, while one that parses both to Integer sees them as
    ''' equal.
    ''' </summary>
    Dim vidFormatoCFDi As String = ""
    Dim vidFormatoTicket As String = ""
    Dim vidFormatoEstimaciones As String = ""
    Dim vidFormatoCotizaciones As String = ""
    Dim vidFormatoNotaVenta As String = ""
    Dim vidFormatoRemision As String = ""
    Dim vidFormatoCompra As String = ""
    Dim vComisionesFacturaPagada As String = ""
    ''' <summary>
    ''' A day count kept as text. Parsing "15" and passing the result to Date.AddDays gives a date
    ''' fifteen days later, but the caller must decide what an empty value means before making such
    ''' a call.
    ''' </summary>
    Dim vDiasVigenciaPedido As String = ""
    ''' <summary>
    ''' Decimal.Parse("10", CultureInfo.InvariantCulture) gives 10. Any use of it as a percentage,
    ''' such as dividing by 100 to get 0.1, happens in the caller.
    ''' </summary>
    Dim vOtrosPreciosPorciento As String = ""
    Dim vMostrarCantidadTimbres As String = ""

    ''' <summary>
    ''' The report flags share the same string rule. Nothing here ties one report flag to another.
    ''' </summary>
    Dim vReporteFacturasEmitidas As String = ""
    Dim vReporteCobrosRealizados As String = ""
    Dim vReportePagosRealizados As String = ""
    Dim vReporteMovimientoProductos As String = ""
    Dim vProductosDebajoMinimo As String = ""
    Dim vCostoVendido As String = ""
    Dim vCostoAlmacen As String = ""
    Dim vResumenEjecutivo As String = ""
    Dim vGraficaBancos As String = ""
    Dim vComplementoPagoEnCobros As String = ""
    Dim vDividirFacturas As String = ""

    ''' <summary>
    ''' These switches are independent. Setting one does not set or clear any other.
    ''' </summary>
    Dim vPremium As String = ""
    Dim vControlObras As String = ""
    Dim vCostoPromedio As String = ""
    Dim vMultiEmpresaCompartida As String = ""
    Dim vesTransportista As String = ""

    Dim vCantidadTickets As String = ""
    ''' <summary>
    ''' The value is stored verbatim, leading and trailing spaces included. A caller that compares "
    ''' 1" to "1" without calling Trim sees a mismatch.
    ''' </summary>
    Dim vActivarEdicionPOS As String = ""
    ''' <summary>
    ''' The scale port is stored exactly as given, with no check that such a port exists.
    ''' </summary>
    Dim vPuertoBascula As String = ""
    ''' <summary>
    ''' No member here links this field to CostoPromedio or ModificarCosto; each is read and written
    ''' separately.
    ''' </summary>
    Dim vVentasDebajoCosto As String = ""
    Dim vPonerMotivoDescuento As String = ""
    Dim vImprimirSurtido As String = ""
    Dim vModuloVehicular As String = ""
    Dim vSumarProductosIguales As String = ""
    Dim vModuloRestaurante As String = ""

    ''' <summary>
    ''' Percentages and commissions are text with no range check. A value such as "3.5" must be
    ''' parsed by the caller, so decide the culture used for the decimal separator there.
    ''' </summary>
    Dim vPorcientoComisionTC As String = ""
    ''' <summary>
    ''' This field is separate from AutoFactura and DividirFacturas. Assigning any one of them
    ''' leaves the others as they were.
    ''' </summary>
    Dim vFacturarNotasVenta As String = ""

    ''' <summary>
    ''' The cash limit is text as well. An empty value does not mean zero unless the caller treats
    ''' it so.
    ''' </summary>
    Dim vLimiteEfectivoCaja As String = ""

    Dim vEliminaImpuestosFacturaGlobal As String = ""
    Dim vEliminaPartePaquete As String = ""
    Dim vListarProductosClientes As String = ""
    Dim vMostrarTara As String = ""
    Dim vModificarCosto As String = ""
    Dim vConectaInternet As String = ""
    Dim vAutoFactura As String = ""

    Dim vPermiteExportarCambioPrecios As String = ""

    ''' <summary>
    ''' Holding this text has no effect inside the class. No member reads it apart from its own
    ''' getter.
    ''' </summary>
    Dim vBaseDatosNube As String = ""

    Dim vConvertiraPesos As String = ""
    Dim vPrecioPorNumero As String = ""

    ''' <summary>
    ''' Character and letter counts are numbers kept as text, with the same parsing duty as the
    ''' other counts.
    ''' </summary>
    Dim vCantidadCaracteresBusqueda As String = ""
    ''' <summary>
    ''' Integer.TryParse("3", n) yields 3, while "3.0" fails Integer parsing. A count written with a
    ''' decimal point therefore needs a Decimal parse first.
    ''' </summary>
    Dim vCantidadLetrasIngles As String = ""

    Dim vVendedorPorUsuario As String = ""

    ''' <summary>
    ''' The late-payment percentage has no range check; any string, including a negative value, is
    ''' accepted.
    ''' </summary>
    Dim vPorcentajeMoratorio As String = ""


    Dim vPagoServicios As String = ""
    ''' <summary>
    ''' The two commission fields are declared in one order and their properties in the reverse
    ''' order. Each property body still pairs its name with its own field.
    ''' </summary>
    Dim vComisionTiempoAire As String = ""
    Dim vComisionServicio As String = ""
    Dim vVentaPrecioCeros As String = ""
    Dim vHuellaDigital As String = ""
    ''' <summary>
    ''' Field initializers run each time an instance is built, so every new object starts with all
    ''' of these fields holding empty text, whatever an earlier instance held.
    ''' </summary>
    Dim vGYM As String = ""

    ''' <summary>
    ''' The getter returns the stored string reference. Because String is immutable, a caller
    ''' holding the returned value cannot change the field through it; only the setter can replace
    ''' it.
    ''' </summary>
    Public Property GraficaBancos() As String
        Get
            Return vGraficaBancos
        End Get
        Set(ByVal value As String)
            vGraficaBancos = value
        End Set
    End Property

    Public Property ResumenEjecutivo() As String
        Get
            Return vResumenEjecutivo
        End Get
        Set(ByVal value As String)
            vResumenEjecutivo = value
        End Set
    End Property

    Public Property CostoAlmacen() As String
        Get
            Return vCostoAlmacen
        End Get
        Set(ByVal value As String)
            vCostoAlmacen = value
        End Set
    End Property

    Public Property CostoVendido() As String
        Get
            Return vCostoVendido
        End Get
        Set(ByVal value As String)
            vCostoVendido = value
        End Set
    End Property

    Public Property ProductosDebajoMinimo() As String
        Get
            Return vProductosDebajoMinimo
        End Get
        Set(ByVal value As String)
            vProductosDebajoMinimo = value
        End Set
    End Property

    Public Property MostrarCantidadTimbres() As String
        Get
            Return vMostrarCantidadTimbres
        End Get
        Set(ByVal value As String)
            vMostrarCantidadTimbres = value
        End Set
    End Property

    Public Property ReporteMovimientoProductos() As String
        Get
            Return vReporteMovimientoProductos
        End Get
        Set(ByVal value As String)
            vReporteMovimientoProductos = value
        End Set
    End Property

    Public Property ReportePagosRealizados() As String
        Get
            Return vReportePagosRealizados
        End Get
        Set(ByVal value As String)
            vReportePagosRealizados = value
        End Set
    End Property

    Public Property ReporteCobrosRealizados() As String
        Get
            Return vReporteCobrosRealizados
        End Get
        Set(ByVal value As String)
            vReporteCobrosRealizados = value
        End Set
    End Property

    Public Property ReporteFacturasEmitidas() As String
        Get
            Return vReporteFacturasEmitidas
        End Get
        Set(ByVal value As String)
            vReporteFacturasEmitidas = value
        End Set
    End Property

    ''' <summary>
    ''' Each instance holds one set of fields, so settings for two companies need two instances.
    ''' Changing this id on an existing instance does not clear or reload any of the other values.
    ''' </summary>
    Public Property idEmpresa() As String
        Get
            Return vidEmpresa
        End Get
        Set(ByVal value As String)
            vidEmpresa = value
        End Set
    End Property

    ''' <summary>
    ''' The number of decimals is held as text. Parse it before passing it to rounding, since an
    ''' empty string cannot be used as a digit count.
    ''' </summary>
    Public Property DecimalesCantidad() As String
        Get
            Return vDecimalesCantidad
        End Get
        Set(ByVal value As String)
            vDecimalesCantidad = value
        End Set
    End Property

    ''' <summary>
    ''' Math.Round with a Decimal argument accepts a digit count from 0 to 28 and throws
    ''' ArgumentOutOfRangeException outside that range. For example, Math.Round(12.345D, CInt("2"))
    ''' returns 12.34, because the default midpoint rule rounds to the even digit.
    ''' </summary>
    Public Property DecimalesPrecio() As String
        Get
            Return vDecimalesPrecio
        End Get
        Set(ByVal value As String)
            vDecimalesPrecio = value
        End Set
    End Property

    ''' <summary>
    ''' Reading an unset flag returns empty text. A test such as AplicaIVA = "1" is therefore False
    ''' on a fresh instance, and the caller's else branch applies.
    ''' </summary>
    Public Property AplicaIVA() As String
        Get
            Return vAplicaIVA
        End Get
        Set(ByVal value As String)
            vAplicaIVA = value
        End Set
    End Property

    Public Property ManejaSerie() As String
        Get
            Return vManejaSerie
        End Get
        Set(ByVal value As String)
            vManejaSerie = value
        End Set
    End Property

    Public Property ProductosWEB() As String
        Get
            Return vProductosWEB
        End Get
        Set(ByVal value As String)
            vProductosWEB = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a flag with CBool works only for "True", "False" or numeric text. CBool("1") is True
    ''' and CBool("0") is False, but CBool("") throws InvalidCastException.
    ''' </summary>
    Public Property PermiteVentaNegativos() As String
        Get
            Return vPermiteVentaNegativos
        End Get
        Set(ByVal value As String)
            vPermiteVentaNegativos = value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts Nothing as well as text. After idFormaPagoDefault = Nothing, the getter
    ''' returns Nothing rather than the empty string the field started with, and
    ''' String.IsNullOrEmpty is the test that covers both cases.
    ''' </summary>
    Public Property idFormaPagoDefault() As String
        Get
            Return vidFormaPagoDefault
        End Get
        Set(ByVal value As String)
            vidFormaPagoDefault = value
        End Set
    End Property

    Public Property idMetodoPagoDefault() As String
        Get
            Return vidMetodoPagoDefault
        End Get
        Set(ByVal value As String)
            vidMetodoPagoDefault = value
        End Set
    End Property

    Public Property idCondicionesPagoDefault() As String
        Get
            Return vidCondicionesPagoDefault
        End Get
        Set(ByVal value As String)
            vidCondicionesPagoDefault = value
        End Set
    End Property

    Public Property ImprimeDetallePaquete() As String
        Get
            Return vImprimeDetallePaquete
        End Get
        Set(ByVal value As String)
            vImprimeDetallePaquete = value
        End Set
    End Property

    Public Property SeleccionarFormatoGas() As String
        Get
            Return vSeleccionarFormatoGas
        End Get
        Set(ByVal value As String)
            vSeleccionarFormatoGas = value
        End Set
    End Property

    ''' <summary>
    ''' Order-ticket copies are kept apart from CantidadCopiasTicket. Setting one leaves the other
    ''' at its previous text.
    ''' </summary>
    Public Property CantidadCopiasTicketPedido() As String
        Get
            Return vCantidadCopiasTicketPedido
        End Get
        Set(ByVal value As String)
            vCantidadCopiasTicketPedido = value
        End Set
    End Property

    Public Property CantidadCopiasTicket() As String
        Get
            Return vCantidadCopiasTicket
        End Get
        Set(ByVal value As String)
            vCantidadCopiasTicket = value
        End Set
    End Property

    Public Property TieneNomina() As String
        Get
            Return vTieneNomina
        End Get
        Set(ByVal value As String)
            vTieneNomina = value
        End Set
    End Property

    Public Property SNCF() As String
        Get
            Return vSNCF
        End Get
        Set(ByVal value As String)
            vSNCF = value
        End Set
    End Property

    Public Property RedondeaPrecio() As String
        Get
            Return vRedondeaPrecio
        End Get
        Set(ByVal value As String)
            vRedondeaPrecio = value
        End Set
    End Property

    Public Property TieneComplemento() As String
        Get
            Return vTieneComplemento
        End Get
        Set(ByVal value As String)
            vTieneComplemento = value
        End Set
    End Property

    Public Property TieneAddenda() As String
        Get
            Return vTieneAddenda
        End Get
        Set(ByVal value As String)
            vTieneAddenda = value
        End Set
    End Property

    Public Property TienePoliza() As String
        Get
            Return vTienePoliza
        End Get
        Set(ByVal value As String)
            vTienePoliza = value
        End Set
    End Property

    ''' <summary>
    ''' Any text is accepted here, whatever its length or format, and it is returned unchanged.
    ''' Length or format limits apply only where a caller checks them.
    ''' </summary>
    Public Property idUsoCFDiDefault() As String
        Get
            Return vidUsoCFDiDefault
        End Get
        Set(ByVal value As String)
            vidUsoCFDiDefault = value
        End Set
    End Property

    Public Property MostrarPreciosConImpuestos() As String
        Get
            Return vMostrarPreciosConImpuestos
        End Get
        Set(ByVal value As String)
            vMostrarPreciosConImpuestos = value
        End Set
    End Property

    Public Property BusquedaPorCodigoBarras() As String
        Get
            Return vBusquedaPorCodigoBarras
        End Get
        Set(ByVal value As String)
            vBusquedaPorCodigoBarras = value
        End Set
    End Property

    Public Property LeerXMLCompras() As String
        Get
            Return vLeerXMLCompras
        End Get
        Set(ByVal value As String)
            vLeerXMLCompras = value
        End Set
    End Property

    Public Property CombosCliente() As String
        Get
            Return vCombosCliente
        End Get
        Set(ByVal value As String)
            vCombosCliente = value
        End Set
    End Property

    Public Property PedidosPuntoVenta() As String
        Get
            Return vPedidosPuntoVenta
        End Get
        Set(ByVal value As String)
            vPedidosPuntoVenta = value
        End Set
    End Property

    Public Property FolioPedidoPorUsuario() As String
        Get
            Return vFolioPedidoPorUsuario
        End Get
        Set(ByVal value As String)
            vFolioPedidoPorUsuario = value
        End Set
    End Property

    Public Property DescuentoPorImporte() As String
        Get
            Return vDescuentoPorImporte
        End Get
        Set(ByVal value As String)
            vDescuentoPorImporte = value
        End Set
    End Property

    ''' <summary>
    ''' The format ids for each printed document are independent fields. Assigning one does not fill
    ''' in the others.
    ''' </summary>
    Public Property idFormatoCFDi() As String
        Get
            Return vidFormatoCFDi
        End Get
        Set(ByVal value As String)
            vidFormatoCFDi = value
        End Set
    End Property

    Public Property idFormatoTicket() As String
        Get
            Return vidFormatoTicket
        End Get
        Set(ByVal value As String)
            vidFormatoTicket = value
        End Set
    End Property

    Public Property idFormatoEstimaciones() As String
        Get
            Return vidFormatoEstimaciones
        End Get
        Set(ByVal value As String)
            vidFormatoEstimaciones = value
        End Set
    End Property

    Public Property idFormatoCotizaciones() As String
        Get
            Return vidFormatoCotizaciones
        End Get
        Set(ByVal value As String)
            vidFormatoCotizaciones = value
        End Set
    End Property

    Public Property idFormatoRemision() As String
        Get
            Return vidFormatoRemision
        End Get
        Set(ByVal value As String)
            vidFormatoRemision = value
        End Set
    End Property

    Public Property idFormatoCompra() As String
        Get
            Return vidFormatoCompra
        End Get
        Set(ByVal value As String)
            vidFormatoCompra = value
        End Set
    End Property

    Public Property idFormatoNotaVenta() As String
        Get
            Return vidFormatoNotaVenta
        End Get
        Set(ByVal value As String)
            vidFormatoNotaVenta = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other flags, this one has no default other than empty text. A caller that treats
    ''' empty as off and a caller that treats it as on will act differently on the same instance.
    ''' </summary>
    Public Property ComisionesFacturaPagada() As String
        Get
            Return vComisionesFacturaPagada
        End Get
        Set(ByVal value As String)
            vComisionesFacturaPagada = value
        End Set
    End Property

    ''' <summary>
    ''' It is declared without parentheses, which in VB is the same as the other property
    ''' declarations.
    ''' </summary>
    Public Property DiasVigenciaPedido As String
        Get
            Return vDiasVigenciaPedido
        End Get
        Set(ByVal value As String)
            vDiasVigenciaPedido = value
        End Set
    End Property

    Public Property OtrosPreciosPorciento As String
        Get
            Return vOtrosPreciosPorciento
        End Get
        Set(ByVal value As String)
            vOtrosPreciosPorciento = value
        End Set
    End Property

    Public Property ComplementoPagoEnCobros() As String
        Get
            Return vComplementoPagoEnCobros
        End Get
        Set(ByVal value As String)
            vComplementoPagoEnCobros = value
        End Set
    End Property

    Public Property DividirFacturas() As String
        Get
            Return vDividirFacturas
        End Get
        Set(ByVal value As String)
            vDividirFacturas = value
        End Set
    End Property

    ''' <summary>
    ''' The getter does no lookup. It only returns the text last assigned, or the empty default.
    ''' </summary>
    Public Property Premium() As String
        Get
            Return vPremium
        End Get
        Set(ByVal value As String)
            vPremium = value
        End Set
    End Property

    Public Property ControlObras() As String
        Get
            Return vControlObras
        End Get
        Set(ByVal value As String)
            vControlObras = value
        End Set
    End Property

    Public Property CostoPromedio() As String
        Get
            Return vCostoPromedio
        End Get
        Set(ByVal value As String)
            vCostoPromedio = value
        End Set
    End Property

    ''' <summary>
    ''' idEmpresa holds a single company id, and this value is not consulted by idEmpresa or by any
    ''' other member here.
    ''' </summary>
    Public Property MultiEmpresaCompartida() As String
        Get
            Return vMultiEmpresaCompartida
        End Get
        Set(ByVal value As String)
            vMultiEmpresaCompartida = value
        End Set
    End Property

    Public Property esTransportista() As String
        Get
            Return vesTransportista
        End Get
        Set(ByVal value As String)
            vesTransportista = value
        End Set
    End Property

    ''' <summary>
    ''' The ticket count is text with no lower bound. Zero, negative or empty values pass through
    ''' unchanged.
    ''' </summary>
    Public Property CantidadTickets() As String
        Get
            Return vCantidadTickets
        End Get
        Set(ByVal value As String)
            vCantidadTickets = value
        End Set
    End Property

    Public Property ActivarEdicionPOS() As String
        Get
            Return vActivarEdicionPOS
        End Get
        Set(ByVal value As String)
            vActivarEdicionPOS = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a port name opens nothing; the text is only stored.
    ''' </summary>
    Public Property PuertoBascula() As String
        Get
            Return vPuertoBascula
        End Get
        Set(ByVal value As String)
            vPuertoBascula = value
        End Set
    End Property

    Public Property VentasDebajoCosto() As String
        Get
            Return vVentasDebajoCosto
        End Get
        Set(ByVal value As String)
            vVentasDebajoCosto = value
        End Set
    End Property

    Public Property PonerMotivoDescuento() As String
        Get
            Return vPonerMotivoDescuento
        End Get
        Set(ByVal value As String)
            vPonerMotivoDescuento = value
        End Set
    End Property

    Public Property ImprimirSurtido() As String
        Get
            Return vImprimirSurtido
        End Get
        Set(ByVal value As String)
            vImprimirSurtido = value
        End Set
    End Property

    Public Property ModuloVehicular() As String
        Get
            Return vModuloVehicular
        End Get
        Set(ByVal value As String)
            vModuloVehicular = value
        End Set
    End Property

    Public Property SumarProductosIguales() As String
        Get
            Return vSumarProductosIguales
        End Get
        Set(ByVal value As String)
            vSumarProductosIguales = value
        End Set
    End Property

    Public Property ModuloRestaurante() As String
        Get
            Return vModuloRestaurante
        End Get
        Set(ByVal value As String)
            vModuloRestaurante = value
        End Set
    End Property


    ''' <summary>
    ''' Decimal.Parse("3.5", CultureInfo.InvariantCulture) gives 3.5, and 1000 * 3.5 / 100 is 35.
    ''' Under a culture that uses a comma as its decimal separator, the same text may parse to a
    ''' different number or fail.
    ''' </summary>
    Public Property PorcientoComisionTC() As String
        Get
            Return vPorcientoComisionTC
        End Get
        Set(ByVal value As String)
            vPorcientoComisionTC = value
        End Set
    End Property

    Public Property FacturarNotasVenta() As String
        Get
            Return vFacturarNotasVenta
        End Get
        Set(ByVal value As String)
            vFacturarNotasVenta = value
        End Set
    End Property

    ''' <summary>
    ''' Val("") returns 0, while Decimal.Parse("") throws FormatException. The parsing call a caller
    ''' picks therefore decides whether an unset limit acts as zero or as an error.
    ''' </summary>
    Public Property LimiteEfectivoCaja() As String
        Get
            Return vLimiteEfectivoCaja
        End Get
        Set(ByVal value As String)
            vLimiteEfectivoCaja = value
        End Set
    End Property

    Public Property EliminaImpuestosFacturaGlobal() As String
        Get
            Return vEliminaImpuestosFacturaGlobal
        End Get
        Set(ByVal value As String)
            vEliminaImpuestosFacturaGlobal = value
        End Set
    End Property

    Public Property EliminaPartePaquete() As String
        Get
            Return vEliminaPartePaquete
        End Get
        Set(ByVal value As String)
            vEliminaPartePaquete = value
        End Set
    End Property

    Public Property ListarProductosClientes() As String
        Get
            Return vListarProductosClientes
        End Get
        Set(ByVal value As String)
            vListarProductosClientes = value
        End Set
    End Property

    Public Property MostrarTara() As String
        Get
            Return vMostrarTara
        End Get
        Set(ByVal value As String)
            vMostrarTara = value
        End Set
    End Property

    Public Property ModificarCosto() As String
        Get
            Return vModificarCosto
        End Get
        Set(ByVal value As String)
            vModificarCosto = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this value makes no network call; it only replaces the field.
    ''' </summary>
    Public Property ConectaInternet() As String
        Get
            Return vConectaInternet
        End Get
        Set(ByVal value As String)
            vConectaInternet = value
        End Set
    End Property

    Public Property AutoFactura() As String
        Get
            Return vAutoFactura
        End Get
        Set(ByVal value As String)
            vAutoFactura = value
        End Set
    End Property

    Public Property PermiteExportarCambioPrecios() As String
        Get
            Return vPermiteExportarCambioPrecios
        End Get
        Set(ByVal value As String)
            vPermiteExportarCambioPrecios = value
        End Set
    End Property


    ''' <summary>
    ''' This is stored text only. The setter opens no database connection and checks nothing.
    ''' </summary>
    Public Property BaseDatosNube() As String
        Get
            Return vBaseDatosNube
        End Get
        Set(ByVal value As String)
            vBaseDatosNube = value
        End Set
    End Property

    Public Property ConvertiraPesos() As String
        Get
            Return vConvertiraPesos
        End Get
        Set(ByVal value As String)
            vConvertiraPesos = value
        End Set
    End Property

    Public Property PrecioPorNumero() As String
        Get
            Return vPrecioPorNumero
        End Get
        Set(ByVal value As String)
            vPrecioPorNumero = value
        End Set
    End Property


    ''' <summary>
    ''' CInt("2.5") returns 2, because VB rounds the midpoint to the even digit, while
    ''' Integer.Parse("2.5") throws FormatException. Two callers reading the same text can therefore
    ''' get different counts.
    ''' </summary>
    Public Property CantidadCaracteresBusqueda() As String
        Get
            Return vCantidadCaracteresBusqueda
        End Get
        Set(ByVal value As String)
            vCantidadCaracteresBusqueda = value
        End Set
    End Property

    Public Property CantidadLetrasIngles() As String
        Get
            Return vCantidadLetrasIngles
        End Get
        Set(ByVal value As String)
            vCantidadLetrasIngles = value
        End Set
    End Property

    Public Property VendedorPorUsuario() As String
        Get
            Return vVendedorPorUsuario
        End Get
        Set(ByVal value As String)
            vVendedorPorUsuario = value
        End Set
    End Property

    ''' <summary>
    ''' Parsed with the invariant culture, "-2" gives -2 and "150" gives 150. Both are stored and
    ''' returned as typed, so 150 / 100 applied to 1000 would give 1500 with nothing here objecting.
    ''' </summary>
    Public Property PorcentajeMoratorio() As String
        Get
            Return vPorcentajeMoratorio
        End Get
        Set(ByVal value As String)
            vPorcentajeMoratorio = value
        End Set
    End Property

    Public Property PagoServicios() As String
        Get
            Return vPagoServicios
        End Get
        Set(ByVal value As String)
            vPagoServicios = value
        End Set
    End Property

    Public Property ComisionServicio() As String
        Get
            Return vComisionServicio
        End Get
        Set(ByVal value As String)
            vComisionServicio = value
        End Set
    End Property


    Public Property ComisionTiempoAire() As String
        Get
            Return vComisionTiempoAire
        End Get
        Set(ByVal value As String)
            vComisionTiempoAire = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other flags, this one can hold "0", "" or any other text, and the getter does not
    ''' map them to one meaning. "0" and "" stay distinct when compared as strings.
    ''' </summary>
    Public Property VentaPrecioCeros() As String
        Get
            Return vVentaPrecioCeros
        End Get
        Set(ByVal value As String)
            vVentaPrecioCeros = value
        End Set
    End Property

    Public Property HuellaDigital() As String
        Get
            Return vHuellaDigital
        End Get
        Set(ByVal value As String)
            vHuellaDigital = value
        End Set
    End Property


    ''' <summary>
    ''' As with the rest, reading this property never fails on a new instance, because its field
    ''' starts as empty text rather than Nothing.
    ''' </summary>
    Public Property GYM() As String
        Get
            Return vGYM
        End Get
        Set(ByVal value As String)
            vGYM = value
        End Set
    End Property
End Class
