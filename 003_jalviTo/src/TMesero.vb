''' <summary>
''' Describes one waiter's permissions as an identifier plus five flag values, each kept as a
''' string. The properties pass values straight to and from their fields, which start as "", so a
''' permission that was never set reads as an empty string.
''' </summary>
Public Class TMesero
    Private vidMesero As String = ""
    ''' <summary>
    ''' A string flag rather than a Boolean; callers decide which text means granted.
    ''' </summary>
    Private vPuedeCobrar As String = ""
    Private vEditarArticulo As String = ""
    Private vEliminarArticulo As String = ""
    ''' <summary>
    ''' Stored separately from the other flags; setting it changes neither PuedeCobrar nor any other
    ''' permission.
    ''' </summary>
    Private vAdministrador As String = ""
    Private vPuedeImprimirCuenta As String = ""

    Public Property idMesero() As String
        Get
            Return vidMesero
        End Get
        Set(ByVal Value As String)
            vidMesero = Value
        End Set
    End Property

    Public Property PuedeCobrar() As String
        Get
            Return vPuedeCobrar
        End Get
        Set(ByVal Value As String)
            vPuedeCobrar = Value
        End Set
    End Property

    Public Property EditarArticulo() As String
        Get
            Return vEditarArticulo
        End Get
        Set(ByVal Value As String)
            vEditarArticulo = Value
        End Set
    End Property

    Public Property EliminarArticulo() As String
        Get
            Return vEliminarArticulo
        End Get
        Set(ByVal Value As String)
            vEliminarArticulo = Value
        End Set
    End Property

    Public Property Administrador() As String
        Get
            Return vAdministrador
        End Get
        Set(ByVal Value As String)
            vAdministrador = Value
        End Set
    End Property
    Public Property PuedeImprimirCuenta() As String
        Get
            Return vPuedeImprimirCuenta
        End Get
        Set(ByVal Value As String)
            vPuedeImprimirCuenta = Value
        End Set
    End Property
End Class
