''' <summary>
''' Holds one address as eleven string values tied to a company by idEmpresa. Each property reads or
''' writes its own private field with no trimming, checking or formatting, so a caller reads back
''' exactly what was stored. All fields start as empty strings, so a part that was never set reads
''' as "" rather than Nothing.
''' </summary>
Public Class TEmpresaExpedicion
    ''' <summary>
    ''' Company link kept as text; nothing here checks that it matches an existing record.
    ''' </summary>
    Private vidEmpresa As String = ""
    Private vCalle As String = ""
    ''' <summary>
    ''' Declared before vNumeroExterior although the properties appear in the opposite order; the
    ''' order of the fields has no effect on behaviour.
    ''' </summary>
    Private vNumeroInterior As String = ""
    Private vNumeroExterior As String = ""
    Private vColonia As String = ""
    Private vLocalidad As String = ""
    Private vReferencia As String = ""
    Private vMunicipio As String = ""
    Private vEstado As String = ""
    Private vPais As String = ""
    ''' <summary>
    ''' Kept as a string, so leading zeros survive: "01234" is not turned into 1234.
    ''' </summary>
    Private vCodigoPostal As String = ""

    Public Property idEmpresa() As String
        Get
            Return vidEmpresa
        End Get
        Set(ByVal Value As String)
            vidEmpresa = Value
        End Set
    End Property

    Public Property Calle() As String
        Get
            Return vCalle
        End Get
        Set(ByVal Value As String)
            vCalle = Value
        End Set
    End Property

    Public Property NumeroExterior() As String
        Get
            Return vNumeroExterior
        End Get
        Set(ByVal Value As String)
            vNumeroExterior = Value
        End Set
    End Property

    Public Property NumeroInterior() As String
        Get
            Return vNumeroInterior
        End Get
        Set(ByVal Value As String)
            vNumeroInterior = Value
        End Set
    End Property

    Public Property Colonia() As String
        Get
            Return vColonia
        End Get
        Set(ByVal Value As String)
            vColonia = Value
        End Set
    End Property

    Public Property Localidad() As String
        Get
            Return vLocalidad
        End Get
        Set(ByVal Value As String)
            vLocalidad = Value
        End Set
    End Property

    Public Property Referencia() As String
        Get
            Return vReferencia
        End Get
        Set(ByVal Value As String)
            vReferencia = Value
        End Set
    End Property


    Public Property Municipio() As String
        Get
            Return vMunicipio
        End Get
        Set(ByVal Value As String)
            vMunicipio = Value
        End Set
    End Property

    Public Property Estado() As String
        Get
            Return vEstado
        End Get
        Set(ByVal Value As String)
            vEstado = Value
        End Set
    End Property

    Public Property Pais() As String
        Get
            Return vPais
        End Get
        Set(ByVal Value As String)
            vPais = Value
        End Set
    End Property

    Public Property CodigoPostal() As String
        Get
            Return vCodigoPostal
        End Get
        Set(ByVal Value As String)
            vCodigoPostal = Value
        End Set
    End Property

End Class
