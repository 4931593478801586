''' <summary>
''' Holds the header of one customer order: company and customer links, the customer's name,
''' NumeroPedidoCliente, date, discount percentage, subtotal before discount, discount amount, IVA
''' and IEPS amounts, remarks, invoice and user links, and a CantidadLetra value. Each of the
''' fifteen values is a string that its property passes through unchanged, defaulting to "". The
''' class calculates no totals. ImporteDescuento is not derived from PorcentajeDescuento and
''' SubTotalAntesDescuento, so callers keep those figures consistent.
''' </summary>
Public Class TPedido
    Private vidPedidoCliente As String = ""
    Private vidEmpresa As String = ""
    Private vidCliente As String = ""
    Private vNombreCliente As String = ""
    ''' <summary>
    ''' Free text like vidPedidoCliente; neither value is checked for duplicates.
    ''' </summary>
    Private vNumeroPedidoCliente As String = ""
    Private vFecha As String = ""
    ''' <summary>
    ''' Not linked to vImporteDescuento: with a subtotal of "500", changing this from "10" to "20"
    ''' leaves the stored discount amount as it was.
    ''' </summary>
    Private vPorcentajeDescuento As String = ""
    Private vSubTotalAntesDescuento As String = ""
    Private vImporteDescuento As String = ""
    ''' <summary>
    ''' Kept apart from vImporteIEPS, so each tax amount has to be set on its own.
    ''' </summary>
    Private vImporteIVA As String = ""
    Private vImporteIEPS As String = ""
    Private vObservaciones As String = ""
    ''' <summary>
    ''' "" until an invoice is linked; the class does not check that a nonempty value refers to a
    ''' real invoice.
    ''' </summary>
    Private vidFactura As String = ""
    Private vidUsuario As String = ""
    ''' <summary>
    ''' Independent text; updating the numeric amounts does not refresh this value.
    ''' </summary>
    Private vCantidadLetra As String = ""

    Public Property idPedidoCliente() As String
        Get
            Return vidPedidoCliente
        End Get
        Set(ByVal Value As String)
            vidPedidoCliente = Value
        End Set
    End Property
    Public Property idEmpresa() As String
        Get
            Return vidEmpresa
        End Get
        Set(ByVal Value As String)
            vidEmpresa = Value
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
    Public Property NombreCliente() As String
        Get
            Return vNombreCliente
        End Get
        Set(ByVal Value As String)
            vNombreCliente = Value
        End Set
    End Property
    Public Property NumeroPedidoCliente() As String
        Get
            Return vNumeroPedidoCliente
        End Get
        Set(ByVal Value As String)
            vNumeroPedidoCliente = Value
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
    Public Property PorcentajeDescuento() As String
        Get
            Return vPorcentajeDescuento
        End Get
        Set(ByVal Value As String)
            vPorcentajeDescuento = Value
        End Set
    End Property
    Public Property SubTotalAntesDescuento() As String
        Get
            Return vSubTotalAntesDescuento
        End Get
        Set(ByVal Value As String)
            vSubTotalAntesDescuento = Value
        End Set
    End Property
    Public Property ImporteDescuento() As String
        Get
            Return vImporteDescuento
        End Get
        Set(ByVal Value As String)
            vImporteDescuento = Value
        End Set
    End Property
    Public Property ImporteIVA() As String
        Get
            Return vImporteIVA
        End Get
        Set(ByVal Value As String)
            vImporteIVA = Value
        End Set
    End Property
    Public Property ImporteIEPS() As String
        Get
            Return vImporteIEPS
        End Get
        Set(ByVal Value As String)
            vImporteIEPS = Value
        End Set
    End Property
    Public Property Observaciones() As String
        Get
            Return vObservaciones
        End Get
        Set(ByVal Value As String)
            vObservaciones = Value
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
    Public Property idUsuario() As String
        Get
            Return vidUsuario
        End Get
        Set(ByVal Value As String)
            vidUsuario = Value
        End Set
    End Property
    Public Property CantidadLetra() As String
        Get
            Return vCantidadLetra
        End Get
        Set(ByVal Value As String)
            vCantidadLetra = Value
        End Set
    End Property
End Class
