''' <summary>
''' Carries twelve text values, idComplementoPago through ImpSaldoInsoluto, as one record whose
''' properties store and return exactly the string assigned; the fields have no initializers, so any
''' property not yet set reads as Nothing.
''' </summary>
Public Class TDatosPagosDetalle

    ''' <summary>
    ''' These fields start as Nothing. In Visual Basic, x = "" is True for Nothing, but x.Length or
    ''' x.Trim() throws until a value is set, so String.IsNullOrEmpty is the test that covers both.
    ''' </summary>
    Private vidComplementoPago As String
    Private vidFacturaRelacionada As String
    Private vUUID As String
    Private vSerie As String
    Private vFolio As String
    Private vMonedaDR As String
    Private vTipoCambioDR As String
    Private vMetodoDePagoDR As String
    ''' <summary>
    ''' Kept as text, so sorting by this value puts "10" before "2"; numeric order needs a parse
    ''' first.
    ''' </summary>
    Private vNumParcialidad As String
    ''' <summary>
    ''' The three amounts are independent: setting ImpSaldoAnt to "500" and ImpPagado to "200"
    ''' leaves ImpSaldoInsoluto unset rather than "300", and no relation among them is checked.
    ''' </summary>
    Private vImpSaldoAnt As String
    Private vImpPagado As String
    Private vImpSaldoInsoluto As String

    Public Property idComplementoPago() As String 
    Get
    Return vidComplementoPago
    End Get
    Set(ByVal value As String)
	vidComplementoPago = value
    End Set
    End Property

    Public Property idFacturaRelacionada() As String 
    Get
    Return vidFacturaRelacionada
    End Get
    Set(ByVal value As String)
	vidFacturaRelacionada = value
    End Set
    End Property

    ''' <summary>
    ''' Stored verbatim; under the default Option Compare Binary, "=" is case-sensitive, so two
    ''' values differing only in letter case compare unequal.
    ''' </summary>
    Public Property UUID() As String 
    Get
    Return vUUID
    End Get
    Set(ByVal value As String)
	vUUID = value
    End Set
    End Property

    Public Property Serie() As String 
    Get
    Return vSerie
    End Get
    Set(ByVal value As String)
	vSerie = value
    End Set
    End Property

    Public Property Folio() As String 
    Get
    Return vFolio
    End Get
    Set(ByVal value As String)
	vFolio = value
    End Set
    End Property

    Public Property MonedaDR() As String 
    Get
    Return vMonedaDR
    End Get
    Set(ByVal value As String)
	vMonedaDR = value
    End Set
    End Property

    Public Property TipoCambioDR() As String 
    Get
    Return vTipoCambioDR
    End Get
    Set(ByVal value As String)
	vTipoCambioDR = value
    End Set
    End Property

    Public Property MetodoDePagoDR() As String 
    Get
    Return vMetodoDePagoDR
    End Get
    Set(ByVal value As String)
	vMetodoDePagoDR = value
    End Set
    End Property

    Public Property NumParcialidad() As String 
    Get
    Return vNumParcialidad
    End Get
    Set(ByVal value As String)
	vNumParcialidad = value
    End Set
    End Property

    Public Property ImpSaldoAnt() As String 
    Get
    Return vImpSaldoAnt
    End Get
    Set(ByVal value As String)
	vImpSaldoAnt = value
    End Set
    End Property

    Public Property ImpPagado() As String 
    Get
    Return vImpPagado
    End Get
    Set(ByVal value As String)
	vImpPagado = value
    End Set
    End Property

    Public Property ImpSaldoInsoluto() As String 
    Get
    Return vImpSaldoInsoluto
    End Get
    Set(ByVal value As String)
	vImpSaldoInsoluto = value
    End Set
    End Property

End Class
