''' <summary>
''' Profile of one issuing company. Every field starts as an empty string, including the flags, so a
''' company not yet loaded reads as blanks everywhere.
''' </summary>
Public Class TEmpresa

    ''' <summary>
    ''' idEmpresa is kept as text, so identity checks compare strings exactly: "01" and "1" count as
    ''' different companies, and an unset id cannot be told apart from one deliberately set to an
    ''' empty string.
    ''' </summary>
    Private vidEmpresa As String = ""
    Private vNombre As String = ""
    ''' <summary>
    ''' Logo is a plain string like the rest. Nothing here loads, checks or resizes an image.
    ''' </summary>
    Private vLogo As String = ""
    ''' <summary>
    ''' RFC and CURP are stored as given, with no format, length or case check, so whatever the
    ''' caller passes is returned unchanged by the getter.
    ''' </summary>
    Private vRFC As String = ""
    Private vCalle As String = ""
    Private vNumeroInterior As String = ""
    Private vNumeroExterior As String = ""
    Private vColonia As String = ""
    Private vLocalidad As String = ""
    Private vReferencia As String = ""
    Private vMunicipio As String = ""
    Private vEstado As String = ""
    Private vPais As String = ""
    ''' <summary>
    ''' Keeping CodigoPostal as text preserves leading zeros: "01000" stays "01000", whereas a
    ''' numeric field would turn it into 1000 and lose a digit.
    ''' </summary>
    Private vCodigoPostal As String = ""
    Private vRepresentanteLegal As String = ""
    ''' <summary>
    ''' Telefonos is a single string for all phone numbers; this class neither splits nor counts
    ''' them, so any separator convention belongs to the code that writes and reads it.
    ''' </summary>
    Private vTelefonos As String = ""
    Private veMail As String = ""
    Private vPaginaWeb As String = ""
    ''' <summary>
    ''' RegimenFiscal and ClaveRegimenFiscal, Estado and ClaveEstado, and Pais and ClavePais are
    ''' separate pairs of fields. Setting one never updates its partner, so both must be set
    ''' together to stay consistent.
    ''' </summary>
    Private vRegimenFiscal As String = ""
    Private vAliasEmpresa As String = ""
    ''' <summary>
    ''' Eliminar, MostrarMensajeRespaldo, EsPuntoVenta, esEscuela and esDEMO hold flags as text. The
    ''' class does not fix which strings mean true, so checks must match exactly what the writing
    ''' code stores.
    ''' </summary>
    Private vEliminar As String = "" 
    Private vRegistroPatronal As String = ""
    Private vCURP As String = ""
    Private vMensajeProveedor As String = ""
    Private vMostrarMensajeRespaldo As String = ""
    ''' <summary>
    ''' Leyenda and MensajeProveedor are stored verbatim with no length limit; any trimming needed
    ''' before printing happens outside this class.
    ''' </summary>
    Private vLeyenda As String = ""
    Private vesPuntoVenta As String = ""
    Private vClaveRegimenFiscal As String = ""
    Private vClaveEstado As String = ""
    Private vClavePais As String = ""
    Private vesEscuela As String = ""
    Private vidSYBERIA As String = ""
    Private vesDEMO As String = ""

    ''' <summary>
    ''' Each property below is a bare get and set over its own field, with no trimming, validation,
    ''' change notification or update of any other field. A setter also accepts Nothing, after which
    ''' the getter returns Nothing instead of the empty-string default, so callers that invoke
    ''' string methods such as Trim on a value should expect either.
    ''' </summary>
    Public Property idEmpresa() As String 
    Get
    Return vidEmpresa
    End Get
    Set(ByVal value As String)
	vidEmpresa = value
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

    Public Property Logo() As String 
    Get
    Return vLogo
    End Get
    Set(ByVal value As String)
	vLogo = value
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

    ''' <summary>
    ''' Each of NumeroExterior and NumeroInterior reads and writes only its own field, so their
    ''' declaration order here, which differs from the field order, has no effect on behaviour.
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

    Public Property RepresentanteLegal() As String 
    Get
    Return vRepresentanteLegal
    End Get
    Set(ByVal value As String)
	vRepresentanteLegal = value
    End Set
    End Property

    Public Property Telefonos() As String 
    Get
    Return vTelefonos
    End Get
    Set(ByVal value As String)
	vTelefonos = value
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

    Public Property PaginaWeb() As String 
    Get
    Return vPaginaWeb
    End Get
    Set(ByVal value As String)
	vPaginaWeb = value
    End Set
    End Property

    Public Property RegimenFiscal() As String 
    Get
    Return vRegimenFiscal
    End Get
    Set(ByVal value As String)
	vRegimenFiscal = value
    End Set
    End Property

    Public Property AliasEmpresa() As String 
    Get
    Return vAliasEmpresa
    End Get
    Set(ByVal value As String)
	vAliasEmpresa = value
    End Set
    End Property

    ''' <summary>
    ''' Setting Eliminar deletes nothing; it only records the text for other code to read and act
    ''' on.
    ''' </summary>
    Public Property Eliminar() As String 
    Get
    Return vEliminar
    End Get
    Set(ByVal value As String)
	vEliminar = value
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

    Public Property CURP() As String 
    Get
    Return vCURP
    End Get
    Set(ByVal value As String)
	vCURP = value
    End Set
    End Property
    
    Public Property MensajeProveedor() As String
        Get
            Return vMensajeProveedor
        End Get
        Set(ByVal value As String)
            vMensajeProveedor = value
        End Set
    End Property
    
    ''' <summary>
    ''' MostrarMensajeRespaldo likewise only holds text; whether any message appears is decided by
    ''' the code that reads it.
    ''' </summary>
    Public Property MostrarMensajeRespaldo() As String
        Get
            Return vMostrarMensajeRespaldo
        End Get
        Set(ByVal value As String)
            vMostrarMensajeRespaldo = value
        End Set
    End Property

	Public Property Leyenda() As String
        Get
            Return vLeyenda
        End Get
        Set(ByVal value As String)
            vLeyenda = value
        End Set
    End Property

    ''' <summary>
    ''' Visual Basic names are case-insensitive, so EsPuntoVenta and esPuntoVenta refer to the same
    ''' member in VB code. C# callers and reflection see only the exact casing declared here.
    ''' </summary>
    Public Property EsPuntoVenta() As String 
    Get
    Return vesPuntoVenta
    End Get
    Set(ByVal value As String)
	vesPuntoVenta = value
    End Set
    End Property

    Public Property ClaveRegimenFiscal() As String
        Get
            Return vClaveRegimenFiscal
        End Get
        Set(ByVal value As String)
            vClaveRegimenFiscal = value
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

    Public Property ClavePais() As String
        Get
            Return vClavePais
        End Get
        Set(ByVal value As String)
            vClavePais = value
        End Set
    End Property
    
	
	''' <summary>
	''' A fresh object holds an empty string here, as in the other flag fields, so a check against
	''' whatever value marks a school stays false until the flag is loaded.
	''' </summary>
	Public Property esEscuela() As String 
    Get
    Return vesEscuela
    End Get
    Set(ByVal value As String)
	vesEscuela = value
    End Set
    End Property

    ''' <summary>
    ''' idSYBERIA is a separate identifier from idEmpresa; setting either leaves the other
    ''' unchanged, and nothing here checks that it is unique or present.
    ''' </summary>
    Public Property idSYBERIA() As String
        Get
            Return vidSYBERIA
        End Get
        Set(ByVal value As String)
            vidSYBERIA = value
        End Set
    End Property
	
    ''' <summary>
    ''' As with the other flags, an unloaded company reads "" here, so a test for the demo value
    ''' fails until real data has been assigned.
    ''' </summary>
    Public Property esDEMO() As String 
    Get
    Return vesDEMO
    End Get
    Set(ByVal value As String)
	vesDEMO = value
    End Set
    End Property

End Class
