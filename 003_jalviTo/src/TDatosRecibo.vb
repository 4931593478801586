''' <summary>
''' Gathers several dozen text values for one record, among them ids, address parts, totals,
''' certificate and file-path fields, behind get/set properties that start at "", store whatever is
''' assigned and compute or validate nothing.
''' </summary>
Public Class TDatosRecibo

    ''' <summary>
    ''' Every field starts as "", so an instance built without assignments reads as empty strings.
    ''' No property trims, converts or validates what it receives.
    ''' </summary>
    Private vidEmpleado As String = ""
    Private vidEmpresa As String = ""
    ''' <summary>
    ''' Kept as text so leading zeros survive: "00123" stays "00123", whereas an Integer would hold
    ''' 123.
    ''' </summary>
    Private vNumeroEmpleado As String = ""
    Private vNombreEmpleado As String = ""
    ''' <summary>
    ''' RFC and CURP are stored as given, with no length, character-set or case check; under default
    ''' binary comparison, copies in different letter case count as different values.
    ''' </summary>
    Private vRFC As String = ""
    ''' <summary>
    ''' The address fields Calle through CodigoPostal share names with those in TDescripcionInmueble
    ''' but are separate fields, so moving an address between the two classes means copying each
    ''' property one by one.
    ''' </summary>
    Private vCalle As String = ""
    Private vNumeroExterior As String = ""
    Private vNumeroInterior As String = ""
    Private vColonia As String = ""
    Private vLocalidad As String = ""
    Private vMunicipio As String = ""
    ''' <summary>
    ''' Estado and Pais accept any text; no code list or lookup is applied to them.
    ''' </summary>
    Private vEstado As String = ""
    Private vPais As String = ""
    ''' <summary>
    ''' Text keeps a code such as "01000" intact; converting it to a number would drop the leading
    ''' zero and give 1000.
    ''' </summary>
    Private vCodigoPostal As String = ""
    Private vCURP As String = ""
    ''' <summary>
    ''' ClaveTipoRegimen, ClaveRiesgoPuesto, TipoContrato, TipoJornada and PeriodicidadPago are all
    ''' stored as text keys. The class checks none of them against any catalogue, so an unknown key
    ''' is kept exactly as given.
    ''' </summary>
    Private vClaveTipoRegimen As String = ""
    Private vNumSeguridadSocial As String = ""
    Private vDepartamento As String = ""
    Private vClaveBanco As String = ""
    ''' <summary>
    ''' ClaveBanco and CLABE are independent; the class checks neither the length or digits of CLABE
    ''' nor whether it agrees with ClaveBanco.
    ''' </summary>
    Private vCLABE As String = ""
    ''' <summary>
    ''' FechaInicioRelLaboral and Antiguedad are not derived from each other, so changing one leaves
    ''' the other as it was.
    ''' </summary>
    Private vFechaInicioRelLaboral As String = ""
    Private vAntiguedad As String = ""
    Private vPuesto As String = ""
    Private vTipoContrato As String = ""
    Private vTipoJornada As String = ""
    Private vPeriodicidadPago As String = ""
    ''' <summary>
    ''' SalarioBaseCotApor and SalarioDiarioIntegrado are separate text values; neither is computed
    ''' from the other or from the totals further down.
    ''' </summary>
    Private vSalarioBaseCotApor As String = ""
    Private vClaveRiesgoPuesto As String = ""
    Private vSalarioDiarioIntegrado As String = ""
    ''' <summary>
    ''' Stored with no format check, so both "" and malformed text pass through unchanged.
    ''' </summary>
    Private veMail As String = ""
    ''' <summary>
    ''' Like the other id fields here, this is text, so "7" and "07" are different values under
    ''' string comparison even though both parse to 7.
    ''' </summary>
    Private vidPlantillaRecibo As String = ""
    ''' <summary>
    ''' idNominaMovimiento and idNomina are set independently; nothing checks that the two values
    ''' belong together.
    ''' </summary>
    Private vidNominaMovimiento As String = ""
    Private vidNomina As String = ""
    Private vFechaPago As String = ""
    ''' <summary>
    ''' FechaInicialPago, FechaFinalPago and NumDiasPagados are not reconciled. A period from day 1
    ''' to day 15, counted inclusively, spans 15 days, but the class keeps whatever NumDiasPagados
    ''' is assigned, for example "14".
    ''' </summary>
    Private vFechaInicialPago As String = ""
    Private vFechaFinalPago As String = ""
    Private vNumDiasPagados As String = ""
    ''' <summary>
    ''' Neto is not derived: setting TotalPercepciones to "1000" and TotalDeducciones to "150"
    ''' leaves Neto at "" until it is assigned, rather than "850".
    ''' </summary>
    Private vNeto As String = ""
    ''' <summary>
    ''' No total here is recomputed when another changes. Since each one is text, summing them needs
    ''' a parse of every value, and parsing with a fixed culture keeps "1000.50" from being read
    ''' differently under a comma-decimal culture.
    ''' </summary>
    Private vTotalPercepciones As String = ""
    Private vTotalOtroPago As String = ""
    Private vTotalSueldos As String = ""
    Private vTotalSeparacionIndemnizacion As String = ""
    Private vTotalJubilacionPensionRetiro As String = ""
    Private vTotalDeducciones As String = ""
    ''' <summary>
    ''' ISR is one more value beside TotalDeducciones; setting it changes neither TotalDeducciones
    ''' nor Neto.
    ''' </summary>
    Private vISR As String = ""
    Private vTotalIncapacidad As String = ""
    Private vTotalHorasExtra As String = ""
    ''' <summary>
    ''' Serie and Folio are kept apart, and this class never combines them into a single label.
    ''' </summary>
    Private vSerie As String = ""
    Private vFolio As String = ""
    ''' <summary>
    ''' Fecha and FechaSAT are plain text with no format enforced. Comparing them as strings orders
    ''' them by date only if both use the same fixed-width, year-first layout.
    ''' </summary>
    Private vFecha As String = ""
    Private vFechaSAT As String = ""
    ''' <summary>
    ''' SerieCertificado, Certificado and RutaCertificado are stored independently. Changing the
    ''' path does not reload or clear Certificado, and nothing checks that the series matches the
    ''' content.
    ''' </summary>
    Private vSerieCertificado As String = ""
    Private vCertificado As String = ""
    ''' <summary>
    ''' Free text; no set of allowed values is defined or checked here.
    ''' </summary>
    Private vEstatus As String = ""
    Private vTotalLetras As String = ""
    ''' <summary>
    ''' Holds a path as text only; the class never opens, creates or checks the file it names.
    ''' </summary>
    Private vRutaXML As String = ""
    Private vLlavePrivada As String = ""
    Private vRutaCertificado As String = ""
    Private vObservaciones As String = ""
    ''' <summary>
    ''' Starts as "" here, unlike the UUID in TDatosPagosDetalle, which starts as Nothing, so code
    ''' shared between the two should test with String.IsNullOrEmpty.
    ''' </summary>
    Private vUUID As String = ""
    Private vRfcPatronOrigen As String = ""
    ''' <summary>
    ''' A text flag, not a Boolean; it comes back exactly as stored.
    ''' </summary>
    Private vSindicalizado As String = ""
    Private vClaveEntFed As String = ""
    Private vidTipoNomina As String = ""
    ''' <summary>
    ''' idOrigenRecurso and MontoRecursoPropio are independent; the amount is kept whatever origin
    ''' is set, including "".
    ''' </summary>
    Private vidOrigenRecurso As String = ""
    Private vMontoRecursoPropio As String = ""
    ''' <summary>
    ''' Stored verbatim, so any whitespace or line breaks in the assigned text are kept and returned
    ''' unchanged.
    ''' </summary>
    Private vSelloDigital As String = ""
    ''' <summary>
    ''' RegistroPatronal and RfcPatronOrigen are separate values with no cross-check between them.
    ''' </summary>
    Private vRegistroPatronal As String = ""
    Private vTipoRelacion As String = ""

    Public Property idNominaMovimiento() As String 
    Get
    Return vidNominaMovimiento
    End Get
    Set(ByVal value As String)
	vidNominaMovimiento = value
    End Set
    End Property

    Public Property idNomina() As String 
    Get
    Return vidNomina
    End Get
    Set(ByVal value As String)
	vidNomina = value
    End Set
    End Property

    Public Property idEmpresa() As String 
    Get
    Return vidEmpresa
    End Get
    Set(ByVal value As String)
	vidEmpresa = value
    End Set
    End Property

    Public Property idEmpleado() As String 
    Get
    Return vidEmpleado
    End Get
    Set(ByVal value As String)
	vidEmpleado = value
    End Set
    End Property

    Public Property NumeroEmpleado() As String 
    Get
    Return vNumeroEmpleado
    End Get
    Set(ByVal value As String)
	vNumeroEmpleado = value
    End Set
    End Property

    Public Property NombreEmpleado() As String 
    Get
    Return vNombreEmpleado
    End Get
    Set(ByVal value As String)
	vNombreEmpleado = value
    End Set
    End Property

    Public Property RFC() As String 
    Get
    Return vRFC
    End Get
    Set(ByVal value As String)
	vRFC = value
    End Set
    End Property

    Public Property Calle() As String 
    Get
    Return vCalle
    End Get
    Set(ByVal value As String)
	vCalle = value
    End Set
    End Property

    Public Property NumeroExterior() As String 
    Get
    Return vNumeroExterior
    End Get
    Set(ByVal value As String)
	vNumeroExterior = value
    End Set
    End Property

    Public Property NumeroInterior() As String 
    Get
    Return vNumeroInterior
    End Get
    Set(ByVal value As String)
	vNumeroInterior = value
    End Set
    End Property

    Public Property Colonia() As String 
    Get
    Return vColonia
    End Get
    Set(ByVal value As String)
	vColonia = value
    End Set
    End Property

    Public Property Localidad() As String 
    Get
    Return vLocalidad
    End Get
    Set(ByVal value As String)
	vLocalidad = value
    End Set
    End Property

    Public Property Municipio() As String 
    Get
    Return vMunicipio
    End Get
    Set(ByVal value As String)
	vMunicipio = value
    End Set
    End Property

    Public Property Estado() As String 
    Get
    Return vEstado
    End Get
    Set(ByVal value As String)
	vEstado = value
    End Set
    End Property

    Public Property Pais() As String 
    Get
    Return vPais
    End Get
    Set(ByVal value As String)
	vPais = value
    End Set
    End Property

    Public Property CodigoPostal() As String 
    Get
    Return vCodigoPostal
    End Get
    Set(ByVal value As String)
	vCodigoPostal = value
    End Set
    End Property

    Public Property CURP() As String 
    Get
    Return vCURP
    End Get
    Set(ByVal value As String)
	vCURP = value
    End Set
    End Property

    Public Property ClaveTipoRegimen() As String 
    Get
    Return vClaveTipoRegimen
    End Get
    Set(ByVal value As String)
	vClaveTipoRegimen = value
    End Set
    End Property

    Public Property NumSeguridadSocial() As String 
    Get
    Return vNumSeguridadSocial
    End Get
    Set(ByVal value As String)
	vNumSeguridadSocial = value
    End Set
    End Property

    Public Property Departamento() As String 
    Get
    Return vDepartamento
    End Get
    Set(ByVal value As String)
	vDepartamento = value
    End Set
    End Property

    Public Property ClaveBanco() As String 
    Get
    Return vClaveBanco
    End Get
    Set(ByVal value As String)
	vClaveBanco = value
    End Set
    End Property

    Public Property CLABE() As String 
    Get
    Return vCLABE
    End Get
    Set(ByVal value As String)
	vCLABE = value
    End Set
    End Property

    Public Property FechaInicioRelLaboral() As String 
    Get
    Return vFechaInicioRelLaboral
    End Get
    Set(ByVal value As String)
	vFechaInicioRelLaboral = value
    End Set
    End Property

    Public Property Antiguedad() As String 
    Get
    Return vAntiguedad
    End Get
    Set(ByVal value As String)
	vAntiguedad = value
    End Set
    End Property

    Public Property Puesto() As String 
    Get
    Return vPuesto
    End Get
    Set(ByVal value As String)
	vPuesto = value
    End Set
    End Property

    Public Property TipoContrato() As String 
    Get
    Return vTipoContrato
    End Get
    Set(ByVal value As String)
	vTipoContrato = value
    End Set
    End Property

    Public Property TipoJornada() As String 
    Get
    Return vTipoJornada
    End Get
    Set(ByVal value As String)
	vTipoJornada = value
    End Set
    End Property

    Public Property PeriodicidadPago() As String 
    Get
    Return vPeriodicidadPago
    End Get
    Set(ByVal value As String)
	vPeriodicidadPago = value
    End Set
    End Property

    Public Property SalarioBaseCotApor() As String 
    Get
    Return vSalarioBaseCotApor
    End Get
    Set(ByVal value As String)
	vSalarioBaseCotApor = value
    End Set
    End Property

    Public Property ClaveRiesgoPuesto() As String 
    Get
    Return vClaveRiesgoPuesto
    End Get
    Set(ByVal value As String)
	vClaveRiesgoPuesto = value
    End Set
    End Property

    Public Property SalarioDiarioIntegrado() As String 
    Get
    Return vSalarioDiarioIntegrado
    End Get
    Set(ByVal value As String)
	vSalarioDiarioIntegrado = value
    End Set
    End Property

    Public Property eMail() As String 
    Get
    Return veMail
    End Get
    Set(ByVal value As String)
	veMail = value
    End Set
    End Property

    Public Property idPlantillaRecibo() As String 
    Get
    Return vidPlantillaRecibo
    End Get
    Set(ByVal value As String)
	vidPlantillaRecibo = value
    End Set
    End Property

    Public Property FechaPago() As String 
    Get
    Return vFechaPago
    End Get
    Set(ByVal value As String)
	vFechaPago = value
    End Set
    End Property

    Public Property FechaInicialPago() As String 
    Get
    Return vFechaInicialPago
    End Get
    Set(ByVal value As String)
	vFechaInicialPago = value
    End Set
    End Property

    Public Property FechaFinalPago() As String 
    Get
    Return vFechaFinalPago
    End Get
    Set(ByVal value As String)
	vFechaFinalPago = value
    End Set
    End Property

    Public Property NumDiasPagados() As String 
    Get
    Return vNumDiasPagados
    End Get
    Set(ByVal value As String)
	vNumDiasPagados = value
    End Set
    End Property

    Public Property Neto() As String 
    Get
    Return vNeto
    End Get
    Set(ByVal value As String)
	vNeto = value
    End Set
    End Property

    Public Property TotalPercepciones() As String 
    Get
    Return vTotalPercepciones
    End Get
    Set(ByVal value As String)
	vTotalPercepciones = value
    End Set
    End Property

    Public Property TotalOtroPago() As String 
    Get
    Return vTotalOtroPago
    End Get
    Set(ByVal value As String)
	vTotalOtroPago = value
    End Set
    End Property

    Public Property TotalSueldos() As String 
    Get
    Return vTotalSueldos
    End Get
    Set(ByVal value As String)
	vTotalSueldos = value
    End Set
    End Property

    Public Property TotalSeparacionIndemnizacion() As String 
    Get
    Return vTotalSeparacionIndemnizacion
    End Get
    Set(ByVal value As String)
	vTotalSeparacionIndemnizacion = value
    End Set
    End Property

    Public Property TotalJubilacionPensionRetiro() As String 
    Get
    Return vTotalJubilacionPensionRetiro
    End Get
    Set(ByVal value As String)
	vTotalJubilacionPensionRetiro = value
    End Set
    End Property

    Public Property TotalDeducciones() As String 
    Get
    Return vTotalDeducciones
    End Get
    Set(ByVal value As String)
	vTotalDeducciones = value
    End Set
    End Property

    Public Property ISR() As String 
    Get
    Return vISR
    End Get
    Set(ByVal value As String)
	vISR = value
    End Set
    End Property

    Public Property TotalIncapacidad() As String 
    Get
    Return vTotalIncapacidad
    End Get
    Set(ByVal value As String)
	vTotalIncapacidad = value
    End Set
    End Property

    Public Property TotalHorasExtra() As String 
    Get
    Return vTotalHorasExtra
    End Get
    Set(ByVal value As String)
	vTotalHorasExtra = value
    End Set
    End Property

    Public Property Serie() As String 
    Get
    Return vSerie
    End Get
    Set(ByVal value As String)
	vSerie = value
    End Set
    End Property

    Public Property Folio() As String 
    Get
    Return vFolio
    End Get
    Set(ByVal value As String)
	vFolio = value
    End Set
    End Property

    Public Property Fecha() As String 
    Get
    Return vFecha
    End Get
    Set(ByVal value As String)
	vFecha = value
    End Set
    End Property

    Public Property FechaSAT() As String 
    Get
    Return vFechaSAT
    End Get
    Set(ByVal value As String)
	vFechaSAT = value
    End Set
    End Property

    Public Property SerieCertificado() As String 
    Get
    Return vSerieCertificado
    End Get
    Set(ByVal value As String)
	vSerieCertificado = value
    End Set
    End Property

    Public Property Certificado() As String 
    Get
    Return vCertificado
    End Get
    Set(ByVal value As String)
	vCertificado = value
    End Set
    End Property

    Public Property Estatus() As String 
    Get
    Return vEstatus
    End Get
    Set(ByVal value As String)
	vEstatus = value
    End Set
    End Property

    Public Property LlavePrivada() As String 
    Get
    Return vLlavePrivada
    End Get
    Set(ByVal value As String)
	vLlavePrivada = value
    End Set
    End Property

    Public Property RutaCertificado() As String 
    Get
    Return vRutaCertificado
    End Get
    Set(ByVal value As String)
	vRutaCertificado = value
    End Set
    End Property

    Public Property Observaciones() As String 
    Get
    Return vObservaciones
    End Get
    Set(ByVal value As String)
	vObservaciones = value
    End Set
    End Property

    Public Property RutaXML() As String 
    Get
    Return vRutaXML
    End Get
    Set(ByVal value As String)
	vRutaXML = value
    End Set
    End Property

    Public Property UUID() As String
    Get
    Return vUUID
    End Get
    Set(ByVal value As String)
	vUUID = value
    End Set
    End Property

    Public Property RfcPatronOrigen() As String 
    Get
    Return vRfcPatronOrigen
    End Get
    Set(ByVal value As String)
	vRfcPatronOrigen = value
    End Set
    End Property

    Public Property Sindicalizado() As String 
    Get
    Return vSindicalizado
    End Get
    Set(ByVal value As String)
	vSindicalizado = value
    End Set
    End Property

    Public Property ClaveEntFed() As String 
    Get
    Return vClaveEntFed
    End Get
    Set(ByVal value As String)
	vClaveEntFed = value
    End Set
    End Property

    Public Property idTipoNomina() As String 
    Get
    Return vidTipoNomina
    End Get
    Set(ByVal value As String)
	vidTipoNomina = value
    End Set
    End Property

    Public Property idOrigenRecurso() As String 
    Get
    Return vidOrigenRecurso
    End Get
    Set(ByVal value As String)
	vidOrigenRecurso = value
    End Set
    End Property

    Public Property MontoRecursoPropio() As String 
    Get
    Return vMontoRecursoPropio
    End Get
    Set(ByVal value As String)
	vMontoRecursoPropio = value
    End Set
    End Property

    Public Property SelloDigital() As String 
    Get
    Return vSelloDigital
    End Get
    Set(ByVal value As String)
	vSelloDigital = value
    End Set
    End Property

    Public Property RegistroPatronal() As String 
    Get
    Return vRegistroPatronal
    End Get
    Set(ByVal value As String)
	vRegistroPatronal = value
    End Set
    End Property

    Public Property TipoRelacion() As String 
    Get
    Return vTipoRelacion
    End Get
    Set(ByVal value As String)
	vTipoRelacion = value
    End Set
    End Property

End Class
