''' <summary>
''' Holds one address-style record, a key plus an idFacturaNotaria reference and
''' street-to-postal-code parts, as text properties that start at "" and store whatever they are
''' given.
''' </summary>
Public Class TDescripcionInmueble

    ''' <summary>
    ''' Every field starts as "", so an unfilled part reads as empty text rather than Nothing, and
    ''' calls like Trim() or Length work on a fresh instance.
    ''' </summary>
    Private vidDescripcionInmueble As String = ""
    ''' <summary>
    ''' This field matches by name the field in TDatosProvision; nothing here requires that a record
    ''' with the same value exists.
    ''' </summary>
    Private vidFacturaNotaria As String = ""
    ''' <summary>
    ''' Free text with no check against any list of kinds.
    ''' </summary>
    Private vTipoInmueble As String = ""
    Private vCalle As String = ""
    ''' <summary>
    ''' NumeroExterior and NumeroInterior are text, so values containing letters or suffixes are
    ''' kept as given.
    ''' </summary>
    Private vNumeroExterior As String = ""
    Private vNumeroInterior As String = ""
    Private vColonia As String = ""
    Private vLocalidad As String = ""
    ''' <summary>
    ''' Referencia has no counterpart among TDatosRecibo's address fields, so an address copied from
    ''' there leaves it at "".
    ''' </summary>
    Private vReferencia As String = ""
    Private vMunicipio As String = ""
    Private vEstado As String = ""
    Private vPais As String = ""
    Private vCodigoPostal As String = ""

    Public Property idDescripcionInmueble() As String 
    Get
    Return vidDescripcionInmueble
    End Get
    Set(ByVal value As String)
	vidDescripcionInmueble = value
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

    Public Property TipoInmueble() As String 
    Get
    Return vTipoInmueble
    End Get
    Set(ByVal value As String)
	vTipoInmueble = value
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

End Class
