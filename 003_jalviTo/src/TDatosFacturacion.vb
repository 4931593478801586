''' <summary>
''' Holds billing-related records as plain in-memory objects: customers, employees, payments, notary
''' data, transferors, notarial operations, tax lines, FTP settings and several invoice complements.
''' Every field in every class is a String, and every property is a direct get/set over one private
''' field, with no validation, parsing or cross-field logic. Every class except TDatosPagos has a
''' parameterless constructor that sets each field to "", so a fresh instance reads as empty text
''' rather than Nothing. No class here references another; any link between records, such as a
''' shared idEmpresa, idFactura or idFacturaNotaria value, exists only through matching strings that
''' callers assign.
''' </summary>
Public Class TDatosCliente
    ''' <summary>
    ''' Every customer attribute is kept as text, including numeric-looking ones declared further
    ''' down such as vSaldo, so conversion and formatting are left to whoever writes or reads them.
    ''' </summary>
    Private vidCliente, vidEmpresa, vCodigoCliente, vNombre, vRFC, vCalle, vNumeroInterior, vNumeroExterior, vColonia, vLocalidad As String
    Private vReferencia, vMunicipio, vEstado, vPais, vCodigoPostal, vContacto, vTelefonos, veMail, vPaginaWeb, vCuentaContable, vidUsuario As String
    ''' <summary>
    ''' vClavePais and vClaveEstado are declared apart from vPais and vEstado; nothing in the class
    ''' keeps each code in step with its descriptive counterpart.
    ''' </summary>
    Private vNumCtaPago, vidComisionista, visMayorista, vSaldo, vClavePais, vClaveEstado As String

    ''' <summary>
    ''' Clears all 27 fields so each getter returns "" on a new instance; code that calls string
    ''' methods such as Trim or Length on an unset value works without a Nothing check, until a
    ''' caller explicitly assigns Nothing through a setter.
    ''' </summary>
    Public Sub New()
        vidCliente = ""
        vidEmpresa = ""
        vCodigoCliente = ""
        vNombre = ""
        vRFC = ""
        vCalle = ""
        vNumeroInterior = ""
        vNumeroExterior = ""
        vColonia = ""
        vLocalidad = ""
        vReferencia = ""
        vMunicipio = ""
        vEstado = ""
        vPais = ""
        vCodigoPostal = ""
        vContacto = ""
        vTelefonos = ""
        veMail = ""
        vPaginaWeb = ""
        vCuentaContable = ""
        vidUsuario = ""
        vNumCtaPago = ""
        vidComisionista = ""
        visMayorista = ""
        vSaldo = ""
        vClavePais = ""
        vClaveEstado = ""
    End Sub

    ''' <summary>
    ''' The identifier is plain text with no uniqueness or format check, so two instances can carry
    ''' the same id and an empty id is accepted.
    ''' </summary>
    Public Property idCliente() As String
        Get
            Return vidCliente
        End Get
        Set(ByVal value As String)
            vidCliente = value
        End Set
    End Property
    ''' <summary>
    ''' Ties the customer to a company only by value; TDatosEmpleado and TDatosNotario expose a
    ''' property of the same name, and matching them is left to callers.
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
    ''' Stored independently of idCliente; neither value is derived from the other, so a caller that
    ''' renumbers one must update the other itself.
    ''' </summary>
    Public Property CodigoCliente() As String
        Get
            Return vCodigoCliente
        End Get
        Set(ByVal value As String)
            vCodigoCliente = value
        End Set
    End Property
    Public Property Nombre() As String
        Get
            Return vNombre
        End Get
        Set(ByVal value As String)
            vNombre = value
        End Set
    End Property
    ''' <summary>
    ''' Returned exactly as assigned: no trimming, upper-casing or length check happens, so " abc "
    ''' comes back with its spaces and lower case intact.
    ''' </summary>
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
    ''' <summary>
    ''' Properties follow a different order from the field declarations (exterior before interior
    ''' here, the reverse in the fields); each property still reads and writes only its own matching
    ''' field.
    ''' </summary>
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
    ''' <summary>
    ''' Free text stored verbatim; no length limit is applied here, so any truncation for storage or
    ''' output must happen in the caller.
    ''' </summary>
    Public Property Referencia() As String
        Get
            Return vReferencia
        End Get
        Set(ByVal value As String)
            vReferencia = value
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
    ''' <summary>
    ''' Pais and ClavePais are separate fields; setting one leaves the other untouched, so a change
    ''' of country needs both assigned to stay consistent.
    ''' </summary>
    Public Property Pais() As String
        Get
            Return vPais
        End Get
        Set(ByVal value As String)
            vPais = value
        End Set
    End Property
    ''' <summary>
    ''' Kept as a string, which preserves leading zeros that an integer type would drop; "01000" is
    ''' returned as "01000", not 1000.
    ''' </summary>
    Public Property CodigoPostal() As String
        Get
            Return vCodigoPostal
        End Get
        Set(ByVal value As String)
            vCodigoPostal = value
        End Set
    End Property
    Public Property Contacto() As String
        Get
            Return vContacto
        End Get
        Set(ByVal value As String)
            vContacto = value
        End Set
    End Property
    ''' <summary>
    ''' One string for all numbers; if several are stored, the separator is whatever the caller
    ''' used, since nothing here splits or joins them.
    ''' </summary>
    Public Property Telefonos() As String
        Get
            Return vTelefonos
        End Get
        Set(ByVal value As String)
            vTelefonos = value
        End Set
    End Property
    ''' <summary>
    ''' No address format is checked; any text, including "", is accepted and returned unchanged.
    ''' </summary>
    Public Property eMail() As String
        Get
            Return veMail
        End Get
        Set(ByVal value As String)
            veMail = value
        End Set
    End Property
    Public Property PaginaWeb() As String
        Get
            Return vPaginaWeb
        End Get
        Set(ByVal value As String)
            vPaginaWeb = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as text so account codes with separators or leading zeros survive unchanged; no
    ''' lookup against any chart of accounts happens here.
    ''' </summary>
    Public Property CuentaContable() As String
        Get
            Return vCuentaContable
        End Get
        Set(ByVal value As String)
            vCuentaContable = value
        End Set
    End Property
    Public Property idUsuario() As String
        Get
            Return vidUsuario
        End Get
        Set(ByVal value As String)
            vidUsuario = value
        End Set
    End Property
    ''' <summary>
    ''' Held as text so leading zeros in an account number are not lost; no length rule is applied
    ''' by the setter.
    ''' </summary>
    Public Property NumCtaPago() As String
        Get
            Return vNumCtaPago
        End Get
        Set(ByVal value As String)
            vNumCtaPago = value
        End Set
    End Property
    ''' <summary>
    ''' Identifier by value only; an empty string means none was set, since the constructor starts
    ''' it at "".
    ''' </summary>
    Public Property idComisionista() As String
        Get
            Return vidComisionista
        End Get
        Set(ByVal value As String)
            vidComisionista = value
        End Set
    End Property
    ''' <summary>
    ''' A String rather than a Boolean, so "1", "True" and "true" are distinct stored values;
    ''' readers and writers must agree on one encoding, and a new instance holds "", which is
    ''' neither.
    ''' </summary>
    Public Property isMayorista() As String
        Get
            Return visMayorista
        End Get
        Set(ByVal value As String)
            visMayorista = value
        End Set
    End Property
    ''' <summary>
    ''' The balance is text: assigning "1250.50" returns exactly "1250.50", and any arithmetic needs
    ''' the reader to parse it with a culture that matches how it was written.
    ''' </summary>
    Public Property Saldo() As String
        Get
            Return vSaldo
        End Get
        Set(ByVal value As String)
            vSaldo = value
        End Set
    End Property
    Public Property ClavePais() As String
        Get
            Return vClavePais
        End Get
        Set(ByVal value As String)
            vClavePais = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of Estado; updating the state name does not change this code, so both must be
    ''' assigned together to describe the same state.
    ''' </summary>
    Public Property ClaveEstado() As String
        Get
            Return vClaveEstado
        End Get
        Set(ByVal value As String)
            vClaveEstado = value
        End Set
    End Property
End Class

''' <summary>
''' Employee record combining identity, address, social-security, bank, contract and salary
''' attributes; as with the customer record, each attribute is an independent string with no derived
''' values.
''' </summary>
Public Class TDatosEmpleado
    ''' <summary>
    ''' Address fields mirror those of TDatosCliente by name, so values can be copied property by
    ''' property between the two classes without renaming.
    ''' </summary>
    Private vidEmpleado, vidEmpresa, vNumeroEmpleado, vNombreEmpleado, vRFC, vCalle, vNumeroExterior, vNumeroInterior, vColonia, vLocalidad, vMunicipio, vEstado, vPais, vCodigoPostal As String
    ''' <summary>
    ''' Dates, salaries and seniority are declared as strings, so the class imposes no date or
    ''' number format and performs no calculation on them.
    ''' </summary>
    Private vCURP, vNumSeguridadSocial, vDepartamento, vClaveBanco, vCLABE, vFechaInicioRelLaboral, vAntiguedad, vPuesto, vSalarioBaseCotApor, vSalarioDiarioIntegrado, veMail, vidPlantillaRecibo As String
    ''' <summary>
    ''' Regimen, contract, workday and pay periodicity each come as a Clave field plus a plain one;
    ''' the two halves are separate strings and nothing keeps them in step.
    ''' </summary>
    Private vClaveTipoRegimen, vTipoRegimen, vClaveTipoContrato, vTipoContrato, vClaveTipoJornada, vTipoJornada, vClavePeriodicidadPago, vPeriodicidadPago, vClaveRiesgoPuesto, vSindicalizado As String
    Private vClaveEntFed, vClaveEstado, vClavePais, vRfcPatronOrigen, vRegistroPatronal As String

    ''' <summary>
    ''' Sets all 41 fields to "", so every getter on a new instance returns empty text instead of
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        vidEmpleado = ""
        vidEmpresa = ""
        vNumeroEmpleado = ""
        vNombreEmpleado = ""
        vRFC = ""
        vCalle = ""
        vNumeroExterior = ""
        vNumeroInterior = ""
        vColonia = ""
        vLocalidad = ""
        vMunicipio = ""
        vEstado = ""
        vPais = ""
        vCodigoPostal = ""
        vCURP = ""
        vNumSeguridadSocial = ""
        vDepartamento = ""
        vClaveBanco = ""
        vCLABE = ""
        vFechaInicioRelLaboral = ""
        vAntiguedad = ""
        vPuesto = ""
        vSalarioBaseCotApor = ""
        vSalarioDiarioIntegrado = ""
        veMail = ""
        vidPlantillaRecibo = ""
        vClaveTipoRegimen = ""
        vTipoRegimen = ""
        vClaveTipoContrato = ""
        vTipoContrato = ""
        vClaveTipoJornada = ""
        vTipoJornada = ""
        vClavePeriodicidadPago = ""
        vPeriodicidadPago = ""
        vClaveRiesgoPuesto = ""
        vSindicalizado = ""
        vClaveEntFed = ""
        vClaveEstado = ""
        vClavePais = ""
        vRfcPatronOrigen = ""
        vRegistroPatronal = ""
    End Sub

    ''' <summary>
    ''' Plain text identifier; no format, range or uniqueness check is performed.
    ''' </summary>
    Public Property idEmpleado() As String
        Get
            Return vidEmpleado
        End Get
        Set(ByVal value As String)
            vidEmpleado = value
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
    ''' <summary>
    ''' Separate from idEmpleado; the two are not derived from each other and may differ.
    ''' </summary>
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
    ''' <summary>
    ''' Returned as assigned, with no case normalization or length check, so comparisons between
    ''' instances should allow for differing case or spacing.
    ''' </summary>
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
    ''' <summary>
    ''' Stored verbatim; the class does not compare it with RFC or validate its length.
    ''' </summary>
    Public Property CURP() As String
        Get
            Return vCURP
        End Get
        Set(ByVal value As String)
            vCURP = value
        End Set
    End Property
    ''' <summary>
    ''' Holds only the code; TipoRegimen holds the description, and assigning one never updates the
    ''' other.
    ''' </summary>
    Public Property ClaveTipoRegimen() As String
        Get
            Return vClaveTipoRegimen
        End Get
        Set(ByVal value As String)
            vClaveTipoRegimen = value
        End Set
    End Property
    Public Property TipoRegimen() As String
        Get
            Return vTipoRegimen
        End Get
        Set(ByVal value As String)
            vTipoRegimen = value
        End Set
    End Property
    ''' <summary>
    ''' Kept as text so leading zeros are preserved; a numeric type would turn "01234" into 1234.
    ''' </summary>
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
    ''' <summary>
    ''' Code and account are independent strings; nothing checks that ClaveBanco agrees with the
    ''' account in CLABE.
    ''' </summary>
    Public Property ClaveBanco() As String
        Get
            Return vClaveBanco
        End Get
        Set(ByVal value As String)
            vClaveBanco = value
        End Set
    End Property
    ''' <summary>
    ''' Held as a string so all digits, including leading zeros, survive; no length or digit check
    ''' is done by the setter.
    ''' </summary>
    Public Property CLABE() As String
        Get
            Return vCLABE
        End Get
        Set(ByVal value As String)
            vCLABE = value
        End Set
    End Property
    ''' <summary>
    ''' A date stored as text in whatever format the caller chose; "" on a new instance means not
    ''' set, not a minimal date, and date arithmetic needs parsing first.
    ''' </summary>
    Public Property FechaInicioRelLaboral() As String
        Get
            Return vFechaInicioRelLaboral
        End Get
        Set(ByVal value As String)
            vFechaInicioRelLaboral = value
        End Set
    End Property
    ''' <summary>
    ''' Not computed from FechaInicioRelLaboral; changing the start date leaves this value as it
    ''' was, so both must be updated together.
    ''' </summary>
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
    Public Property ClaveTipoContrato() As String
        Get
            Return vClaveTipoContrato
        End Get
        Set(ByVal value As String)
            vClaveTipoContrato = value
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
    Public Property ClaveTipoJornada() As String
        Get
            Return vClaveTipoJornada
        End Get
        Set(ByVal value As String)
            vClaveTipoJornada = value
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
    ''' <summary>
    ''' Code half of the pay periodicity pair; PeriodicidadPago is stored separately and is not
    ''' filled from this value.
    ''' </summary>
    Public Property ClavePeriodicidadPago() As String
        Get
            Return vClavePeriodicidadPago
        End Get
        Set(ByVal value As String)
            vClavePeriodicidadPago = value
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
    ''' <summary>
    ''' Both salary figures are strings with no relation enforced: setting this to "500.00" does not
    ''' change SalarioDiarioIntegrado, which keeps its own value or "".
    ''' </summary>
    Public Property SalarioBaseCotApor() As String
        Get
            Return vSalarioBaseCotApor
        End Get
        Set(ByVal value As String)
            vSalarioBaseCotApor = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as given; nothing checks it against any list of allowed codes.
    ''' </summary>
    Public Property ClaveRiesgoPuesto() As String
        Get
            Return vClaveRiesgoPuesto
        End Get
        Set(ByVal value As String)
            vClaveRiesgoPuesto = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of SalarioBaseCotApor; no calculation links the two, so each must be assigned
    ''' explicitly.
    ''' </summary>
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
    ''' <summary>
    ''' References a template only by its text value; an empty string is the default and is returned
    ''' as is.
    ''' </summary>
    Public Property idPlantillaRecibo() As String
        Get
            Return vidPlantillaRecibo
        End Get
        Set(ByVal value As String)
            vidPlantillaRecibo = value
        End Set
    End Property
    ''' <summary>
    ''' ClaveEntFed and ClaveEstado are two separate fields; nothing here relates them, so code
    ''' reading one should not assume the other was set.
    ''' </summary>
    Public Property ClaveEntFed() As String
        Get
            Return vClaveEntFed
        End Get
        Set(ByVal value As String)
            vClaveEntFed = value
        End Set
    End Property
    ''' <summary>
    ''' A String, not a Boolean: values such as "Si", "1" or "True" are stored as given, and a new
    ''' instance holds "", which matches none of them.
    ''' </summary>
    Public Property Sindicalizado() As String
        Get
            Return vSindicalizado
        End Get
        Set(ByVal value As String)
            vSindicalizado = value
        End Set
    End Property
    Public Property ClavePais() As String
        Get
            Return vClavePais
        End Get
        Set(ByVal value As String)
            vClavePais = value
        End Set
    End Property
    Public Property ClaveEstado() As String
        Get
            Return vClaveEstado
        End Get
        Set(ByVal value As String)
            vClaveEstado = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of RFC; the class does not compare the two values or require either to be set.
    ''' </summary>
    Public Property RfcPatronOrigen() As String
        Get
            Return vRfcPatronOrigen
        End Get
        Set(ByVal value As String)
            vRfcPatronOrigen = value
        End Set
    End Property
    ''' <summary>
    ''' Plain text with no format check; "" on a new instance means no value was assigned.
    ''' </summary>
    Public Property RegistroPatronal() As String
        Get
            Return vRegistroPatronal
        End Get
        Set(ByVal value As String)
            vRegistroPatronal = value
        End Set
    End Property
End Class

''' <summary>
''' Payment record for a payment complement. It has no constructor, so every field starts as Nothing
''' and stays so until its setter runs; callers that call instance methods such as Trim or Length on
''' an unset property get a NullReferenceException, unlike the other classes here, whose fields
''' start as "".
''' </summary>
Public Class TDatosPagos
    ''' <summary>
    ''' All payment attributes, including amount and exchange rate, are text; no conversion,
    ''' rounding or currency logic is applied in this class.
    ''' </summary>
    Private vidComplementoPago, vFechaPago, vFormaDePago, vMoneda, vTipoCambio, vMonto, vNumOperacion, vRfcEmisorCtaOrd, vNomBancoOrdExt As String
    Private vCtaOrdenante, vRfcEmisorCtaBen, vCtaBeneficiario, vTipoCadPago, vCertPago, vCadPago, vSelloPago As String
    Public Property idComplementoPago() As String
        Get
            Return vidComplementoPago
        End Get
        Set(ByVal value As String)
            vidComplementoPago = value
        End Set
    End Property
    ''' <summary>
    ''' The date is stored in whatever format the caller supplies; nothing parses or normalizes it.
    ''' </summary>
    Public Property FechaPago() As String
        Get
            Return vFechaPago
        End Get
        Set(ByVal value As String)
            vFechaPago = value
        End Set
    End Property
    Public Property FormaDePago() As String
        Get
            Return vFormaDePago
        End Get
        Set(ByVal value As String)
            vFormaDePago = value
        End Set
    End Property
    ''' <summary>
    ''' Moneda and TipoCambio are independent: assigning a currency does not set an exchange rate,
    ''' which remains Nothing until assigned.
    ''' </summary>
    Public Property Moneda() As String
        Get
            Return vMoneda
        End Get
        Set(ByVal value As String)
            vMoneda = value
        End Set
    End Property
    Public Property TipoCambio() As String
        Get
            Return vTipoCambio
        End Get
        Set(ByVal value As String)
            vTipoCambio = value
        End Set
    End Property
    ''' <summary>
    ''' Returned exactly as written: assigning "1500.00" yields "1500.00", and the class never
    ''' compares it against any other amount.
    ''' </summary>
    Public Property Monto() As String
        Get
            Return vMonto
        End Get
        Set(ByVal value As String)
            vMonto = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as text so leading zeros and letters in operation numbers survive unchanged.
    ''' </summary>
    Public Property NumOperacion() As String
        Get
            Return vNumOperacion
        End Get
        Set(ByVal value As String)
            vNumOperacion = value
        End Set
    End Property
    ''' <summary>
    ''' RfcEmisorCtaOrd and CtaOrdenante are separate strings; nothing checks that both are present
    ''' or both absent.
    ''' </summary>
    Public Property RfcEmisorCtaOrd() As String
        Get
            Return vRfcEmisorCtaOrd
        End Get
        Set(ByVal value As String)
            vRfcEmisorCtaOrd = value
        End Set
    End Property
    Public Property NomBancoOrdExt() As String
        Get
            Return vNomBancoOrdExt
        End Get
        Set(ByVal value As String)
            vNomBancoOrdExt = value
        End Set
    End Property
    Public Property CtaOrdenante() As String
        Get
            Return vCtaOrdenante
        End Get
        Set(ByVal value As String)
            vCtaOrdenante = value
        End Set
    End Property
    ''' <summary>
    ''' Pairs with CtaBeneficiario only by convention; each is set and read on its own.
    ''' </summary>
    Public Property RfcEmisorCtaBen() As String
        Get
            Return vRfcEmisorCtaBen
        End Get
        Set(ByVal value As String)
            vRfcEmisorCtaBen = value
        End Set
    End Property
    Public Property CtaBeneficiario() As String
        Get
            Return vCtaBeneficiario
        End Get
        Set(ByVal value As String)
            vCtaBeneficiario = value
        End Set
    End Property
    ''' <summary>
    ''' TipoCadPago, CertPago, CadPago and SelloPago are four independent strings; nothing here
    ''' checks that they are assigned together or left unset together.
    ''' </summary>
    Public Property TipoCadPago() As String
        Get
            Return vTipoCadPago
        End Get
        Set(ByVal value As String)
            vTipoCadPago = value
        End Set
    End Property
    Public Property CertPago() As String
        Get
            Return vCertPago
        End Get
        Set(ByVal value As String)
            vCertPago = value
        End Set
    End Property
    Public Property CadPago() As String
        Get
            Return vCadPago
        End Get
        Set(ByVal value As String)
            vCadPago = value
        End Set
    End Property

    ''' <summary>
    ''' Returned exactly as assigned; the class performs no decoding or verification of the stored
    ''' text.
    ''' </summary>
    Public Property SelloPago() As String
        Get
            Return vSelloPago
        End Get
        Set(ByVal value As String)
            vSelloPago = value
        End Set
    End Property
End Class

''' <summary>
''' Notary data tied to a company by the idEmpresa string; all five fields start as "" through the
''' constructor.
''' </summary>
Public Class TDatosNotario
    Private vidEmpresa, vCURP, vNumNotaria, vEntidadFederativa, vAdscripcion As String

    Public Sub New()
        vidEmpresa = ""
        vCURP = ""
        vNumNotaria = ""
        vEntidadFederativa = ""
        vAdscripcion = ""
    End Sub

    ''' <summary>
    ''' Same name as the idEmpresa property of TDatosCliente and TDatosEmpleado; any match between
    ''' them is made by callers comparing values.
    ''' </summary>
    Public Property idEmpresa() As String
        Get
            Return vidEmpresa
        End Get
        Set(ByVal value As String)
            vidEmpresa = value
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
    ''' <summary>
    ''' Kept as text so a value like "007" is not reduced to 7.
    ''' </summary>
    Public Property NumNotaria() As String
        Get
            Return vNumNotaria
        End Get
        Set(ByVal value As String)
            vNumNotaria = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as given; nothing checks it against any list of states.
    ''' </summary>
    Public Property EntidadFederativa() As String
        Get
            Return vEntidadFederativa
        End Get
        Set(ByVal value As String)
            vEntidadFederativa = value
        End Set
    End Property
    Public Property Adscripcion() As String
        Get
            Return vAdscripcion
        End Get
        Set(ByVal value As String)
            vAdscripcion = value
        End Set
    End Property
End Class

''' <summary>
''' One transferor entry; several instances can share the same idFacturaNotaria, and the grouping
''' exists only through that shared string.
''' </summary>
Public Class TDatosEnajenante
    Private vidDatosEnajenante, vidFacturaNotaria, vNombre, vApellidoPaterno, vApellidoMaterno, vRFC, vCURP, vPorcentaje As String

    Public Sub New()
        vidDatosEnajenante = ""
        vidFacturaNotaria = ""
        vNombre = ""
        vApellidoPaterno = ""
        vApellidoMaterno = ""
        vRFC = ""
        vCURP = ""
        vPorcentaje = ""
    End Sub

    ''' <summary>
    ''' Identifier as text; no uniqueness check, so duplicates across instances are possible.
    ''' </summary>
    Public Property idDatosEnajenante() As String
        Get
            Return vidDatosEnajenante
        End Get
        Set(ByVal value As String)
            vidDatosEnajenante = value
        End Set
    End Property
    ''' <summary>
    ''' Same property name as in TDatosOperacion; linking a transferor to an operation relies on
    ''' callers assigning equal strings to both.
    ''' </summary>
    Public Property idFacturaNotaria() As String
        Get
            Return vidFacturaNotaria
        End Get
        Set(ByVal value As String)
            vidFacturaNotaria = value
        End Set
    End Property
    Public Property Nombre() As String
        Get
            Return vNombre
        End Get
        Set(ByVal value As String)
            vNombre = value
        End Set
    End Property
    ''' <summary>
    ''' Name parts are kept apart; nothing combines Nombre, ApellidoPaterno and ApellidoMaterno, so
    ''' display code must join them itself.
    ''' </summary>
    Public Property ApellidoPaterno() As String
        Get
            Return vApellidoPaterno
        End Get
        Set(ByVal value As String)
            vApellidoPaterno = value
        End Set
    End Property
    Public Property ApellidoMaterno() As String
        Get
            Return vApellidoMaterno
        End Get
        Set(ByVal value As String)
            vApellidoMaterno = value
        End Set
    End Property
    ''' <summary>
    ''' RFC and CURP are stored independently with no cross-check or format validation.
    ''' </summary>
    Public Property RFC() As String
        Get
            Return vRFC
        End Get
        Set(ByVal value As String)
            vRFC = value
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
    ''' <summary>
    ''' A share as text: no range check is made, and nothing verifies that the shares of instances
    ''' with the same idFacturaNotaria add up to any total, so "60" and "60" for two transferors are
    ''' both accepted.
    ''' </summary>
    Public Property Porcentaje() As String
        Get
            Return vPorcentaje
        End Get
        Set(ByVal value As String)
            vPorcentaje = value
        End Set
    End Property
End Class

''' <summary>
''' Operation data for a notarial invoice; amounts are strings and none is computed from another.
''' </summary>
Public Class TDatosOperacion
    Private vidDatosOperacion, vidFacturaNotaria, vNumInstrumentoNotarial, vFechaInstNotarial, vMontoOperacion, vSubTotal, vIVA As String

    Public Sub New()
        vidDatosOperacion = ""
        vidFacturaNotaria = ""
        vNumInstrumentoNotarial = ""
        vFechaInstNotarial = ""
        vMontoOperacion = ""
        vSubTotal = ""
        vIVA = ""
    End Sub

    Public Property idDatosOperacion() As String
        Get
            Return vidDatosOperacion
        End Get
        Set(ByVal value As String)
            vidDatosOperacion = value
        End Set
    End Property
    Public Property idFacturaNotaria() As String
        Get
            Return vidFacturaNotaria
        End Get
        Set(ByVal value As String)
            vidFacturaNotaria = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as text so instrument numbers with leading zeros or letters are kept exactly.
    ''' </summary>
    Public Property NumInstrumentoNotarial() As String
        Get
            Return vNumInstrumentoNotarial
        End Get
        Set(ByVal value As String)
            vNumInstrumentoNotarial = value
        End Set
    End Property
    ''' <summary>
    ''' A date as text in the caller's format; "" from the constructor means not set.
    ''' </summary>
    Public Property FechaInstNotarial() As String
        Get
            Return vFechaInstNotarial
        End Get
        Set(ByVal value As String)
            vFechaInstNotarial = value
        End Set
    End Property
    ''' <summary>
    ''' MontoOperacion, SubTotal and IVA are unrelated strings: setting SubTotal to "100.00" and IVA
    ''' to "16.00" does not change MontoOperacion, which keeps its own value or "".
    ''' </summary>
    Public Property MontoOperacion() As String
        Get
            Return vMontoOperacion
        End Get
        Set(ByVal value As String)
            vMontoOperacion = value
        End Set
    End Property
    Public Property SubTotal() As String
        Get
            Return vSubTotal
        End Get
        Set(ByVal value As String)
            vSubTotal = value
        End Set
    End Property
    ''' <summary>
    ''' Not derived from SubTotal; any tax calculation must be done by the caller before assigning
    ''' it.
    ''' </summary>
    Public Property IVA() As String
        Get
            Return vIVA
        End Get
        Set(ByVal value As String)
            vIVA = value
        End Set
    End Property
End Class

''' <summary>
''' One tax line with description, rate and amount; each field is independent text starting at "".
''' </summary>
Public Class TDatosImpuestos
    Private vDescripcion, vTasa, vImporte As String

    Public Sub New()
        vDescripcion = ""
        vTasa = ""
        vImporte = ""
    End Sub

    Public Property Descripcion() As String
        Get
            Return vDescripcion
        End Get
        Set(ByVal value As String)
            vDescripcion = value
        End Set
    End Property
    ''' <summary>
    ''' The rate is stored as text; assigning "0.16" does not fill Importe, which stays "" until
    ''' set.
    ''' </summary>
    Public Property Tasa() As String
        Get
            Return vTasa
        End Get
        Set(ByVal value As String)
            vTasa = value
        End Set
    End Property
    ''' <summary>
    ''' Not computed from Tasa and any base amount; callers must assign the result themselves.
    ''' </summary>
    Public Property Importe() As String
        Get
            Return vImporte
        End Get
        Set(ByVal value As String)
            vImporte = value
        End Set
    End Property
End Class

''' <summary>
''' FTP connection settings held as three strings; nothing here connects to a server or checks the
''' values.
''' </summary>
Public Class TDatosFTP
    Private vUsuario, vContrasena, vRutaFTP As String

    Public Sub New()
        vUsuario = ""
        vContrasena = ""
        vRutaFTP = ""
    End Sub

    Public Property Usuario() As String
        Get
            Return vUsuario
        End Get
        Set(ByVal value As String)
            vUsuario = value
        End Set
    End Property
    ''' <summary>
    ''' Returned exactly as stored; this class applies no encoding or transformation to the value.
    ''' </summary>
    Public Property Contrasena() As String
        Get
            Return vContrasena
        End Get
        Set(ByVal value As String)
            vContrasena = value
        End Set
    End Property
    ''' <summary>
    ''' The path is stored verbatim; no trailing separator is added or removed, so callers that
    ''' append file names must handle the join.
    ''' </summary>
    Public Property RutaFTP() As String
        Get
            Return vRutaFTP
        End Get
        Set(ByVal value As String)
            vRutaFTP = value
        End Set
    End Property
End Class

''' <summary>
''' Three independent strings for a complement; all start as "" and none is checked against another.
''' </summary>
Public Class TDatosComplementoCoordinados
    Private vClaveVehicular, vPlaca, vRFCPF As String

    Public Sub New()
        vClaveVehicular = ""
        vPlaca = ""
        vRFCPF = ""
    End Sub

    Public Property ClaveVehicular() As String
        Get
            Return vClaveVehicular
        End Get
        Set(ByVal value As String)
            vClaveVehicular = value
        End Set
    End Property
    Public Property Placa() As String
        Get
            Return vPlaca
        End Get
        Set(ByVal value As String)
            vPlaca = value
        End Set
    End Property
    ''' <summary>
    ''' Stored apart from any RFC property in the other classes; nothing copies or compares them.
    ''' </summary>
    Public Property RFCPF() As String
        Get
            Return vRFCPF
        End Get
        Set(ByVal value As String)
            vRFCPF = value
        End Set
    End Property
End Class

''' <summary>
''' One legend entry; DisposicionFiscal, Norma and TextoLeyenda are independent, and an empty Norma
''' is just "".
''' </summary>
Public Class TDatosComplementoLeyendasFiscales
    Private vDisposicionFiscal, vNorma, vTextoLeyenda As String

    Public Sub New()
        vDisposicionFiscal = ""
        vNorma = ""
        vTextoLeyenda = ""
    End Sub

    Public Property DisposicionFiscal() As String
        Get
            Return vDisposicionFiscal
        End Get
        Set(ByVal value As String)
            vDisposicionFiscal = value
        End Set
    End Property
    Public Property Norma() As String
        Get
            Return vNorma
        End Get
        Set(ByVal value As String)
            vNorma = value
        End Set
    End Property
    ''' <summary>
    ''' Free text kept verbatim with no length limit applied here.
    ''' </summary>
    Public Property TextoLeyenda() As String
        Get
            Return vTextoLeyenda
        End Get
        Set(ByVal value As String)
            vTextoLeyenda = value
        End Set
    End Property
End Class

''' <summary>
''' Complement data whose six fields are independent strings initialized to "".
''' </summary>
Public Class TDatosComplementoINE
    Private vTipoProceso, vTipoComite, vidContabilidad, vClaveEntidad, vAmbito, vidContabilidadEntidad As String

    Public Sub New()
        vTipoProceso = ""
        vTipoComite = ""
        vidContabilidad = ""
        vClaveEntidad = ""
        vAmbito = ""
        vidContabilidadEntidad = ""
    End Sub

    Public Property TipoProceso() As String
        Get
            Return vTipoProceso
        End Get
        Set(ByVal value As String)
            vTipoProceso = value
        End Set
    End Property
    Public Property TipoComite() As String
        Get
            Return vTipoComite
        End Get
        Set(ByVal value As String)
            vTipoComite = value
        End Set
    End Property
    ''' <summary>
    ''' idContabilidad and idContabilidadEntidad are two separate fields; assigning one never sets
    ''' the other.
    ''' </summary>
    Public Property idContabilidad() As String
        Get
            Return vidContabilidad
        End Get
        Set(ByVal value As String)
            vidContabilidad = value
        End Set
    End Property
    ''' <summary>
    ''' Code as text; nothing checks it against Ambito or any list of entities.
    ''' </summary>
    Public Property ClaveEntidad() As String
        Get
            Return vClaveEntidad
        End Get
        Set(ByVal value As String)
            vClaveEntidad = value
        End Set
    End Property
    Public Property Ambito() As String
        Get
            Return vAmbito
        End Get
        Set(ByVal value As String)
            vAmbito = value
        End Set
    End Property
    Public Property idContabilidadEntidad() As String
        Get
            Return vidContabilidadEntidad
        End Get
        Set(ByVal value As String)
            vidContabilidadEntidad = value
        End Set
    End Property
End Class

''' <summary>
''' Complement tied to an invoice by the idFactura string, as are
''' TDatosComplementoServParcialesConst, TDatosComplementoDetallista and TDatosComplementoDonataria.
''' </summary>
Public Class TDatosComplementoPagoEspecies
    Private vidComplementoPagoEspecies, vidFactura, vCvePIC, vFolioSolDon, vPzaArtNombre, vPzaArtTecn, vPzaArtAProd, vPzaArtDim As String

    Public Sub New()
        vidComplementoPagoEspecies = ""
        vidFactura = ""
        vCvePIC = ""
        vFolioSolDon = ""
        vPzaArtNombre = ""
        vPzaArtTecn = ""
        vPzaArtAProd = ""
        vPzaArtDim = ""
    End Sub

    Public Property idComplementoPagoEspecies() As String
        Get
            Return vidComplementoPagoEspecies
        End Get
        Set(ByVal value As String)
            vidComplementoPagoEspecies = value
        End Set
    End Property
    Public Property idFactura() As String
        Get
            Return vidFactura
        End Get
        Set(ByVal value As String)
            vidFactura = value
        End Set
    End Property
    Public Property CvePIC() As String
        Get
            Return vCvePIC
        End Get
        Set(ByVal value As String)
            vCvePIC = value
        End Set
    End Property
    Public Property FolioSolDon() As String
        Get
            Return vFolioSolDon
        End Get
        Set(ByVal value As String)
            vFolioSolDon = value
        End Set
    End Property
    ''' <summary>
    ''' The four PzaArt properties describe one piece as separate strings; none is required, and
    ''' each is "" until assigned.
    ''' </summary>
    Public Property PzaArtNombre() As String
        Get
            Return vPzaArtNombre
        End Get
        Set(ByVal value As String)
            vPzaArtNombre = value
        End Set
    End Property
    Public Property PzaArtTecn() As String
        Get
            Return vPzaArtTecn
        End Get
        Set(ByVal value As String)
            vPzaArtTecn = value
        End Set
    End Property
    Public Property PzaArtAProd() As String
        Get
            Return vPzaArtAProd
        End Get
        Set(ByVal value As String)
            vPzaArtAProd = value
        End Set
    End Property
    Public Property PzaArtDim() As String
        Get
            Return vPzaArtDim
        End Get
        Set(ByVal value As String)
            vPzaArtDim = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a single string; a new instance reports "" until TipoOperacion is assigned.
''' </summary>
Public Class TDatosComplementoDivisas
    Private vTipoOperacion As String

    Public Sub New()
        vTipoOperacion = ""
    End Sub

    Public Property TipoOperacion() As String
        Get
            Return vTipoOperacion
        End Get
        Set(ByVal value As String)
            vTipoOperacion = value
        End Set
    End Property
End Class

''' <summary>
''' Complement with its own address fields; they are not shared with or copied from any customer
''' record.
''' </summary>
Public Class TDatosComplementoServParcialesConst
    Private vidComplementoServParcialesConst, vidFactura, vNumPerLicoAut, vCalle, vNoExterior, vNoInterior, vColonia, vLocalidad As String
    Private vReferencia, vMunicipio, vEstado, vCodigoPostal As String

    Public Sub New()
        vidComplementoServParcialesConst = ""
        vidFactura = ""
        vNumPerLicoAut = ""
        vCalle = ""
        vNoExterior = ""
        vNoInterior = ""
        vColonia = ""
        vLocalidad = ""
        vReferencia = ""
        vMunicipio = ""
        vEstado = ""
        vCodigoPostal = ""
    End Sub

    Public Property idComplementoServParcialesConst() As String
        Get
            Return vidComplementoServParcialesConst
        End Get
        Set(ByVal value As String)
            vidComplementoServParcialesConst = value
        End Set
    End Property
    Public Property idFactura() As String
        Get
            Return vidFactura
        End Get
        Set(ByVal value As String)
            vidFactura = value
        End Set
    End Property
    Public Property NumPerLicoAut() As String
        Get
            Return vNumPerLicoAut
        End Get
        Set(ByVal value As String)
            vNumPerLicoAut = value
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
    ''' <summary>
    ''' Named NoExterior and NoInterior, unlike NumeroExterior and NumeroInterior in TDatosCliente
    ''' and TDatosEmpleado, so code copying addresses between these classes must map the names by
    ''' hand.
    ''' </summary>
    Public Property NoExterior() As String
        Get
            Return vNoExterior
        End Get
        Set(ByVal value As String)
            vNoExterior = value
        End Set
    End Property
    Public Property NoInterior() As String
        Get
            Return vNoInterior
        End Get
        Set(ByVal value As String)
            vNoInterior = value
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
    Public Property Referencia() As String
        Get
            Return vReferencia
        End Get
        Set(ByVal value As String)
            vReferencia = value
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
    Public Property CodigoPostal() As String
        Get
            Return vCodigoPostal
        End Get
        Set(ByVal value As String)
            vCodigoPostal = value
        End Set
    End Property
End Class

''' <summary>
''' Retail complement linked to an invoice by idFactura; order, remittance and receipt data are
''' plain strings.
''' </summary>
Public Class TDatosComplementoDetallista
    Private vidComplementoDetallista, vidFactura, vNumeroPedido, vFechaPedido, vNumeroRemision, vNumeroContraRecibo, vFechaContraRecibo, vGLNComprador As String
    Private vDptoLiverpool, vGLNVendedor, vNumeroEmisor As String

    Public Sub New()
        vidComplementoDetallista = ""
        vidFactura = ""
        vNumeroPedido = ""
        vFechaPedido = ""
        vNumeroRemision = ""
        vNumeroContraRecibo = ""
        vFechaContraRecibo = ""
        vGLNComprador = ""
        vDptoLiverpool = ""
        vGLNVendedor = ""
        vNumeroEmisor = ""
    End Sub

    Public Property idComplementoDetallista() As String
        Get
            Return vidComplementoDetallista
        End Get
        Set(ByVal value As String)
            vidComplementoDetallista = value
        End Set
    End Property
    Public Property idFactura() As String
        Get
            Return vidFactura
        End Get
        Set(ByVal value As String)
            vidFactura = value
        End Set
    End Property
    ''' <summary>
    ''' Number and date of the order are independent; setting one does not require or fill the
    ''' other.
    ''' </summary>
    Public Property NumeroPedido() As String
        Get
            Return vNumeroPedido
        End Get
        Set(ByVal value As String)
            vNumeroPedido = value
        End Set
    End Property
    Public Property FechaPedido() As String
        Get
            Return vFechaPedido
        End Get
        Set(ByVal value As String)
            vFechaPedido = value
        End Set
    End Property
    Public Property NumeroRemision() As String
        Get
            Return vNumeroRemision
        End Get
        Set(ByVal value As String)
            vNumeroRemision = value
        End Set
    End Property
    Public Property NumeroContraRecibo() As String
        Get
            Return vNumeroContraRecibo
        End Get
        Set(ByVal value As String)
            vNumeroContraRecibo = value
        End Set
    End Property
    ''' <summary>
    ''' Dates here are text in the caller's format; nothing orders FechaPedido before
    ''' FechaContraRecibo.
    ''' </summary>
    Public Property FechaContraRecibo() As String
        Get
            Return vFechaContraRecibo
        End Get
        Set(ByVal value As String)
            vFechaContraRecibo = value
        End Set
    End Property
    ''' <summary>
    ''' Kept as a string so long identifiers with leading zeros are not shortened or rounded as a
    ''' numeric type would.
    ''' </summary>
    Public Property GLNComprador() As String
        Get
            Return vGLNComprador
        End Get
        Set(ByVal value As String)
            vGLNComprador = value
        End Set
    End Property
    Public Property DptoLiverpool() As String
        Get
            Return vDptoLiverpool
        End Get
        Set(ByVal value As String)
            vDptoLiverpool = value
        End Set
    End Property
    Public Property GLNVendedor() As String
        Get
            Return vGLNVendedor
        End Get
        Set(ByVal value As String)
            vGLNVendedor = value
        End Set
    End Property
    Public Property NumeroEmisor() As String
        Get
            Return vNumeroEmisor
        End Get
        Set(ByVal value As String)
            vNumeroEmisor = value
        End Set
    End Property
End Class

''' <summary>
''' Complement with authorization number, date and legend; all five fields start as "".
''' </summary>
Public Class TDatosComplementoDonataria
    Private vidComplementoDonatarias, vidFactura, vNumeroAutorizacion, vfechaAutorizacion, vLeyenda As String

    Public Sub New()
        vidComplementoDonatarias = ""
        vidFactura = ""
        vNumeroAutorizacion = ""
        vfechaAutorizacion = ""
        vLeyenda = ""
    End Sub

    ''' <summary>
    ''' The property name differs from the class name (plural versus singular), so code locating it
    ''' must use idComplementoDonatarias exactly.
    ''' </summary>
    Public Property idComplementoDonatarias() As String
        Get
            Return vidComplementoDonatarias
        End Get
        Set(ByVal value As String)
            vidComplementoDonatarias = value
        End Set
    End Property
    Public Property idFactura() As String
        Get
            Return vidFactura
        End Get
        Set(ByVal value As String)
            vidFactura = value
        End Set
    End Property
    Public Property NumeroAutorizacion() As String
        Get
            Return vNumeroAutorizacion
        End Get
        Set(ByVal value As String)
            vNumeroAutorizacion = value
        End Set
    End Property
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so callers written in Visual Basic can use
    ''' FechaAutorizacion and reach this same member; the value itself is a date in text form with
    ''' no format check.
    ''' </summary>
    Public Property fechaAutorizacion() As String
        Get
            Return vfechaAutorizacion
        End Get
        Set(ByVal value As String)
            vfechaAutorizacion = value
        End Set
    End Property
    ''' <summary>
    ''' Free text stored verbatim; no length limit or default legend is applied.
    ''' </summary>
    Public Property Leyenda() As String
        Get
            Return vLeyenda
        End Get
        Set(ByVal value As String)
            vLeyenda = value
        End Set
    End Property
End Class
