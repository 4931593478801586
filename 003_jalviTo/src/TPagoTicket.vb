''' <summary>
''' Records one cash-register payment: the idOperacionCaja and NotaVenta it belongs to, Operacion,
''' date, amount, a multiplier, user and invoice links, payment form, method and conditions,
''' Recibido and Cambio, plus RecibidoUSD and an exchange rate. All sixteen values are strings that
''' their properties copy in and out unchanged, starting from "". No property derives one amount
''' from another. Change, received amounts and exchange rate are therefore consistent only if the
''' caller fills them that way.
''' </summary>
Public Class TPagoTicket

    Private vidOperacionCaja As String = ""
    Private vNotaVenta As String = ""
    Private vOperacion As String = ""
    Private vFecha As String = ""
    Private vImporte As String = ""
    ''' <summary>
    ''' Kept as text; this class never applies it to Importe, so any multiplication happens in the
    ''' caller.
    ''' </summary>
    Private vMultiplicador As String = ""
    Private vidUsuario As String = ""
    ''' <summary>
    ''' Can stay "" when no invoice is linked; the class does not require a value.
    ''' </summary>
    Private vidFactura As String = ""
    Private vidFormaPago As String = ""
    Private vidMetodoPago As String = ""
    Private vidCondicionesPago As String = ""
    ''' <summary>
    ''' Recibido, Cambio and Importe are separate fields: with Importe "80" and Recibido "100",
    ''' Cambio stays "" until a caller assigns it.
    ''' </summary>
    Private vRecibido As String = ""
    Private vCambio As String = ""
    Private vMoneda As String = ""
    ''' <summary>
    ''' Stored beside vRecibido with no conversion between them; vTipoCambio is not used to compute
    ''' either one.
    ''' </summary>
    Private vRecibidoUSD As String = ""
    Private vTipoCambio As String = ""

    Public Property idOperacionCaja() As String
        Get
            Return vidOperacionCaja
        End Get
        Set(ByVal Value As String)
            vidOperacionCaja = Value
        End Set
    End Property
    Public Property NotaVenta() As String
        Get
            Return vNotaVenta
        End Get
        Set(ByVal Value As String)
            vNotaVenta = Value
        End Set
    End Property
    Public Property Operacion() As String
        Get
            Return vOperacion
        End Get
        Set(ByVal Value As String)
            vOperacion = Value
        End Set
    End Property
    Public Property Fecha() As String
        Get
            Return vFecha
        End Get
        Set(ByVal Value As String)
            vFecha = Value
        End Set
    End Property
    Public Property Importe() As String
        Get
            Return vImporte
        End Get
        Set(ByVal Value As String)
            vImporte = Value
        End Set
    End Property
    Public Property Multiplicador() As String
        Get
            Return vMultiplicador
        End Get
        Set(ByVal Value As String)
            vMultiplicador = Value
        End Set
    End Property
    Public Property idUsuario() As String
        Get
            Return vidUsuario
        End Get
        Set(ByVal Value As String)
            vidUsuario = Value
        End Set
    End Property
    Public Property idFactura() As String
        Get
            Return vidFactura
        End Get
        Set(ByVal Value As String)
            vidFactura = Value
        End Set
    End Property
    Public Property idFormaPago() As String
        Get
            Return vidFormaPago
        End Get
        Set(ByVal Value As String)
            vidFormaPago = Value
        End Set
    End Property
    Public Property idMetodoPago() As String
        Get
            Return vidMetodoPago
        End Get
        Set(ByVal Value As String)
            vidMetodoPago = Value
        End Set
    End Property
    Public Property idCondicionesPago() As String
        Get
            Return vidCondicionesPago
        End Get
        Set(ByVal Value As String)
            vidCondicionesPago = Value
        End Set
    End Property
    Public Property Recibido() As String
        Get
            Return vRecibido
        End Get
        Set(ByVal Value As String)
            vRecibido = Value
        End Set
    End Property
    Public Property Cambio() As String
        Get
            Return vCambio
        End Get
        Set(ByVal Value As String)
            vCambio = Value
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
    Public Property RecibidoUSD() As String
        Get
            Return vRecibidoUSD
        End Get
        Set(ByVal Value As String)
            vRecibidoUSD = Value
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

End Class
