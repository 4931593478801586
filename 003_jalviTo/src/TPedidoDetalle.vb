''' <summary>
''' Holds one line of a customer order, linked to its header through idPedidoCliente. It carries the
''' product, description, quantity, price, discount and tax percentages, and stored subtotals,
''' discount, tax amounts and total. Every value is a string that its property copies in and out
''' unchanged, starting from "". No figure is computed here, so SubTotalSinDescuentoDetalle,
''' DescuentoDetalle, SubTotalConDescuentoDetalle and TotalDetalle keep whatever was assigned, even
''' if they disagree with Cantidad and Precio.
''' </summary>
Public Class TPedidoDetalle
    Private vidPedidoClienteDetalle As String = ""
    ''' <summary>
    ''' Refers to the parent order's identifier; the class does not check that such an order exists.
    ''' </summary>
    Private vidPedidoCliente As String = ""
    Private vidProducto As String = ""
    Private vDescripcion As String = ""
    ''' <summary>
    ''' Quantity as text; with Cantidad "3" and Precio "10", the stored subtotal stays "" until a
    ''' caller sets it.
    ''' </summary>
    Private vCantidad As String = ""
    Private vPrecio As String = ""
    Private vPorcentajeDescuento As String = ""
    Private vIvaDetalle As String = ""
    Private vObservacionesDetalle As String = ""
    ''' <summary>
    ''' A separate stored price; setting Precio does not update it, and setting it does not change
    ''' Precio.
    ''' </summary>
    Private vPrecioFinal As String = ""
    Private vSubTotalSinDescuentoDetalle As String = ""
    Private vDescuentoDetalle As String = ""
    Private vSubTotalConDescuentoDetalle As String = ""
    Private vTotalDetalle As String = ""
    Private vIEPSDetalle As String = ""
    ''' <summary>
    ''' Declared before vPorcientoIVA although its property comes last; the order of declaration has
    ''' no effect.
    ''' </summary>
    Private vPorcientoIEPS As String = ""
    ''' <summary>
    ''' The percentage fields sit apart from the amount fields vIvaDetalle and vIEPSDetalle, and the
    ''' class does not compute one from the other.
    ''' </summary>
    Private vPorcientoIVA As String = ""

    Public Property idPedidoClienteDetalle() As String
        Get
            Return vidPedidoClienteDetalle
        End Get
        Set(ByVal Value As String)
            vidPedidoClienteDetalle = Value
        End Set
    End Property
    Public Property idPedidoCliente() As String
        Get
            Return vidPedidoCliente
        End Get
        Set(ByVal Value As String)
            vidPedidoCliente = Value
        End Set
    End Property
    Public Property idProducto() As String
        Get
            Return vidProducto
        End Get
        Set(ByVal Value As String)
            vidProducto = Value
        End Set
    End Property
    Public Property Descripcion() As String
        Get
            Return vDescripcion
        End Get
        Set(ByVal Value As String)
            vDescripcion = Value
        End Set
    End Property
    Public Property Cantidad() As String
        Get
            Return vCantidad
        End Get
        Set(ByVal Value As String)
            vCantidad = Value
        End Set
    End Property
    Public Property Precio() As String
        Get
            Return vPrecio
        End Get
        Set(ByVal Value As String)
            vPrecio = Value
        End Set
    End Property
    Public Property PorcentajeDescuento() As String
        Get
            Return vPorcentajeDescuento
        End Get
        Set(ByVal Value As String)
            vPorcentajeDescuento = Value
        End Set
    End Property
    Public Property IvaDetalle() As String
        Get
            Return vIvaDetalle
        End Get
        Set(ByVal Value As String)
            vIvaDetalle = Value
        End Set
    End Property
    Public Property ObservacionesDetalle() As String
        Get
            Return vObservacionesDetalle
        End Get
        Set(ByVal Value As String)
            vObservacionesDetalle = Value
        End Set
    End Property
    Public Property PrecioFinal() As String
        Get
            Return vPrecioFinal
        End Get
        Set(ByVal Value As String)
            vPrecioFinal = Value
        End Set
    End Property
    Public Property SubTotalSinDescuentoDetalle() As String
        Get
            Return vSubTotalSinDescuentoDetalle
        End Get
        Set(ByVal Value As String)
            vSubTotalSinDescuentoDetalle = Value
        End Set
    End Property
    Public Property DescuentoDetalle() As String
        Get
            Return vDescuentoDetalle
        End Get
        Set(ByVal Value As String)
            vDescuentoDetalle = Value
        End Set
    End Property
    Public Property SubTotalConDescuentoDetalle() As String
        Get
            Return vSubTotalConDescuentoDetalle
        End Get
        Set(ByVal Value As String)
            vSubTotalConDescuentoDetalle = Value
        End Set
    End Property
    ''' <summary>
    ''' Independent of the subtotal and tax fields above; assigning them does not change it.
    ''' </summary>
    Public Property TotalDetalle() As String
        Get
            Return vTotalDetalle
        End Get
        Set(ByVal Value As String)
            vTotalDetalle = Value
        End Set
    End Property
    Public Property IEPSDetalle() As String
        Get
            Return vIEPSDetalle
        End Get
        Set(ByVal Value As String)
            vIEPSDetalle = Value
        End Set
    End Property
    ''' <summary>
    ''' Has no access modifier; a Property in a VB class is Public by default, so it is as visible
    ''' as the others.
    ''' </summary>
    Property PorcientoIVA() As String
        Get
            Return vPorcientoIVA
        End Get
        Set(ByVal Value As String)
            vPorcientoIVA = Value
        End Set
    End Property
    Property PorcientoIEPS() As String
        Get
            Return vPorcientoIEPS
        End Get
        Set(ByVal Value As String)
            vPorcientoIEPS = Value
        End Set
    End Property
End Class
