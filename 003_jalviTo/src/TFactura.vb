''' <summary>
''' Groups the data of one invoice record: identifiers, Serie and Folio, the customer's id, RFC,
''' name and mail, the RutaXML path, a balance, currency, exchange rate and a Sello value. Every
''' property returns or replaces its private field unchanged, and all fields begin as "", so an
''' unset value reads as an empty string. The class has no behaviour of its own. Numeric values such
''' as the balance are text that callers must convert before calculating.
''' </summary>
Public Class TFactura
    Private vidFactura As String = ""
    Private vUUID As String = ""
    Private vSerie As String = ""
    Private vFolio As String = ""
    Private vidCliente As String = ""
    Private vRFCCliente As String = ""
    Private vNombreCliente As String = ""
    ''' <summary>
    ''' A path held as plain text; nothing here checks that the file exists or can be reached.
    ''' </summary>
    Private vRutaXML As String = ""
    Private vidCobro As String = ""
    ''' <summary>
    ''' Kept as text, so subtracting a payment from "1250.50" needs the caller to parse it first,
    ''' and how separators are read depends on the culture used there.
    ''' </summary>
    Private vSaldo As String = ""
    Private vMoneda As String = ""
    ''' <summary>
    ''' Text, like vSaldo; an empty string means it was never assigned, not that the rate is zero.
    ''' </summary>
    Private vTipoCambio As String = ""
    ''' <summary>
    ''' Stored whole as one string with no length limit in this class.
    ''' </summary>
    Private vSello As String = ""
    Private vMailCliente As String = ""
    ''' <summary>
    ''' Type code held as text; this class places no limit on which values are allowed.
    ''' </summary>
    Private vidTipoDocumento As String = ""

    Public Property idFactura() As String
        Get
            Return vidFactura
        End Get
        Set(ByVal Value As String)
            vidFactura = Value
        End Set
    End Property

    Public Property UUID() As String
        Get
            Return vUUID
        End Get
        Set(ByVal Value As String)
            vUUID = Value
        End Set
    End Property

    Public Property Serie() As String
        Get
            Return vSerie
        End Get
        Set(ByVal Value As String)
            vSerie = Value
        End Set
    End Property

    Public Property Folio() As String
        Get
            Return vFolio
        End Get
        Set(ByVal Value As String)
            vFolio = Value
        End Set
    End Property

    Public Property idCliente() As String
        Get
            Return vidCliente
        End Get
        Set(ByVal Value As String)
            vidCliente = Value
        End Set
    End Property

    Public Property RFCCliente() As String
        Get
            Return vRFCCliente
        End Get
        Set(ByVal Value As String)
            vRFCCliente = Value
        End Set
    End Property

    Public Property NombreCliente() As String
        Get
            Return vNombreCliente
        End Get
        Set(ByVal Value As String)
            vNombreCliente = Value
        End Set
    End Property

    Public Property RutaXML() As String
        Get
            Return vRutaXML
        End Get
        Set(ByVal Value As String)
            vRutaXML = Value
        End Set
    End Property

    Public Property idCobro() As String
        Get
            Return vidCobro
        End Get
        Set(ByVal Value As String)
            vidCobro = Value
        End Set
    End Property

    Public Property Saldo() As String
        Get
            Return vSaldo
        End Get
        Set(ByVal Value As String)
            vSaldo = Value
        End Set
    End Property

    Public Property Moneda() As String
        Get
            Return vMoneda
        End Get
        Set(ByVal Value As String)
            vMoneda = Value
        End Set
    End Property

    Public Property TipoCambio() As String
        Get
            Return vTipoCambio
        End Get
        Set(ByVal Value As String)
            vTipoCambio = Value
        End Set
    End Property

    Public Property Sello() As String
        Get
            Return vSello
        End Get
        Set(ByVal Value As String)
            vSello = Value
        End Set
    End Property

    Public Property MailCliente() As String
        Get
            Return vMailCliente
        End Get
        Set(ByVal Value As String)
            vMailCliente = Value
        End Set
    End Property

    Public Property idTipoDocumento() As String
        Get
            Return vidTipoDocumento
        End Get
        Set(ByVal Value As String)
            vidTipoDocumento = Value
        End Set
    End Property

End Class
