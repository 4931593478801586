''' <summary>
''' Stores one supplier's identifier, RFC, name and address parts as twelve strings. Each property
''' reads or writes its own field with no checking, and all fields default to "". The address
''' properties have the same names as in TEmpresaExpedicion, except that this class has no
''' Referencia.
''' </summary>
Public Class TProveedor
    ''' <summary>
    ''' Identifier stored as text; "" means it was never assigned.
    ''' </summary>
    Private vidProveedor As String = ""
    Private vRFC As String = ""
    Private vNombre As String = ""
    Private vCalle As String = ""
    Private vNumeroInterior As String = ""
    Private vNumeroExterior As String = ""
    Private vColonia As String = ""
    Private vLocalidad As String = ""
    Private vMunicipio As String = ""
    Private vEstado As String = ""
    Private vPais As String = ""
    ''' <summary>
    ''' As in the company address class, kept as text so a leading zero is preserved.
    ''' </summary>
    Private vCodigoPostal As String = ""

    ''' <summary>
    ''' Named IdProveedor while its field is vidProveedor; VB names are not case-sensitive, so
    ''' callers may also write idProveedor.
    ''' </summary>
    Public Property IdProveedor() As String
        Get
            Return vidProveedor
        End Get
        Set(ByVal Value As String)
            vidProveedor = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given, with no length or format check and no change of letter case.
    ''' </summary>
    Public Property RFC() As String
        Get
            Return vRFC
        End Get
        Set(ByVal Value As String)
            vRFC = Value
        End Set
    End Property

    Public Property Nombre() As String
        Get
            Return vNombre
        End Get
        Set(ByVal Value As String)
            vNombre = Value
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


    ''' <summary>
    ''' Set independently of Localidad and Estado; nothing keeps the parts of the address
    ''' consistent.
    ''' </summary>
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
