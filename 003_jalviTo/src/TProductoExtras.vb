''' <summary>
''' Marks which optional features apply to a product with one string flag each, from TieneTallas
''' through TienePromocion, passed through unchanged by the properties.
''' </summary>
Public Class TProductoExtras
    ''' <summary>
    ''' These fields have no initializer, so an unset flag is Nothing. In VB, comparing it with ""
    ''' using = gives True, but calling a method on it such as .Trim throws NullReferenceException.
    ''' </summary>
    Private vTieneTallas As String
    Private vTieneSerie As String
    Private vTieneLote As String
    Private vTienePaquete As String
    Private vTienePresentacion As String
    Private vTienePromocion As String

    Public Property TieneTallas() As String
        Get
            Return vTieneTallas
        End Get
        Set(ByVal Value As String)
            vTieneTallas = Value
        End Set
    End Property

    Public Property TieneSerie() As String
        Get
            Return vTieneSerie
        End Get
        Set(ByVal Value As String)
            vTieneSerie = Value
        End Set
    End Property

    Public Property TieneLote() As String
        Get
            Return vTieneLote
        End Get
        Set(ByVal Value As String)
            vTieneLote = Value
        End Set
    End Property

    Public Property TienePaquete() As String
        Get
            Return vTienePaquete
        End Get
        Set(ByVal Value As String)
            vTienePaquete = Value
        End Set
    End Property

    Public Property TienePresentacion() As String
        Get
            Return vTienePresentacion
        End Get
        Set(ByVal Value As String)
            vTienePresentacion = Value
        End Set
    End Property

    Public Property TienePromocion() As String
        Get
            Return vTienePromocion
        End Get
        Set(ByVal Value As String)
            vTienePromocion = Value
        End Set
    End Property
End Class
