''' <summary>
''' Groups a product key with twenty price values and three further text settings; each property
''' hands back exactly the string last assigned and starts at "" rather than Nothing.
''' </summary>
Public Class TDatosPreciosExtras

    ''' <summary>
    ''' Every field starts as "", so a fresh instance reads as empty strings and not Nothing;
    ''' assigning Nothing through a setter still replaces that default.
    ''' </summary>
    Private vidProducto As String = ""
    ''' <summary>
    ''' The twenty price slots are separate fields with no indexer, so code that walks levels 1 to
    ''' 20 must map each number to its property by hand, for example level 7 to Precio7. There is no
    ''' Precio21 and no bounds check to hit.
    ''' </summary>
    Private vPrecio1 As String = ""
    Private vPrecio2 As String = ""
    Private vPrecio3 As String = ""
    Private vPrecio4 As String = ""
    Private vPrecio5 As String = ""
    Private vPrecio6 As String = ""
    Private vPrecio7 As String = ""
    Private vPrecio8 As String = ""
    Private vPrecio9 As String = ""
    Private vPrecio10 As String = ""
    Private vPrecio11 As String = ""
    Private vPrecio12 As String = ""
    Private vPrecio13 As String = ""
    Private vPrecio14 As String = ""
    Private vPrecio15 As String = ""
    Private vPrecio16 As String = ""
    Private vPrecio17 As String = ""
    Private vPrecio18 As String = ""
    Private vPrecio19 As String = ""
    Private vPrecio20 As String = ""
    ''' <summary>
    ''' Whatever flag text is stored comes back unchanged; the class does not turn it into a
    ''' Boolean, so callers must agree on the exact spelling they test for.
    ''' </summary>
    Private vAplicaIVA As String = ""
    ''' <summary>
    ''' No scale or range is enforced: "35" and "0.35" are both accepted and returned as given, so
    ''' the same setting could be read as 35 or 0.35 depending on the caller.
    ''' </summary>
    Private vPorcentajeUtilidad As String = ""
    ''' <summary>
    ''' Treated like PorcentajeUtilidad: text goes in, the same text comes out, and nothing checks
    ''' that it is numeric.
    ''' </summary>
    Private vPorcentajeIEPS As String = ""

    ''' <summary>
    ''' No emptiness check applies here, so a record with "" as its key can still be built and read
    ''' like any other.
    ''' </summary>
    Public Property idProducto() As String 
    Get
    Return vidProducto
    End Get
    Set(ByVal value As String)
	vidProducto = value
    End Set
    End Property

    ''' <summary>
    ''' Prices are text, so any arithmetic needs a parse. A culture-sensitive parse of "12.50" under
    ''' a culture whose decimal mark is a comma can read the dot as a group separator and give 1250,
    ''' so a fixed invariant culture keeps the value stable.
    ''' </summary>
    Public Property Precio1() As String 
    Get
    Return vPrecio1
    End Get
    Set(ByVal value As String)
	vPrecio1 = value
    End Set
    End Property

    Public Property Precio2() As String 
    Get
    Return vPrecio2
    End Get
    Set(ByVal value As String)
	vPrecio2 = value
    End Set
    End Property

    Public Property Precio3() As String 
    Get
    Return vPrecio3
    End Get
    Set(ByVal value As String)
	vPrecio3 = value
    End Set
    End Property

    Public Property Precio4() As String 
    Get
    Return vPrecio4
    End Get
    Set(ByVal value As String)
	vPrecio4 = value
    End Set
    End Property

    Public Property Precio5() As String 
    Get
    Return vPrecio5
    End Get
    Set(ByVal value As String)
	vPrecio5 = value
    End Set
    End Property

    Public Property Precio6() As String 
    Get
    Return vPrecio6
    End Get
    Set(ByVal value As String)
	vPrecio6 = value
    End Set
    End Property

    Public Property Precio7() As String 
    Get
    Return vPrecio7
    End Get
    Set(ByVal value As String)
	vPrecio7 = value
    End Set
    End Property

    Public Property Precio8() As String 
    Get
    Return vPrecio8
    End Get
    Set(ByVal value As String)
	vPrecio8 = value
    End Set
    End Property

    Public Property Precio9() As String 
    Get
    Return vPrecio9
    End Get
    Set(ByVal value As String)
	vPrecio9 = value
    End Set
    End Property

    Public Property Precio10() As String 
    Get
    Return vPrecio10
    End Get
    Set(ByVal value As String)
	vPrecio10 = value
    End Set
    End Property

    Public Property Precio11() As String 
    Get
    Return vPrecio11
    End Get
    Set(ByVal value As String)
	vPrecio11 = value
    End Set
    End Property

    Public Property Precio12() As String 
    Get
    Return vPrecio12
    End Get
    Set(ByVal value As String)
	vPrecio12 = value
    End Set
    End Property

    Public Property Precio13() As String 
    Get
    Return vPrecio13
    End Get
    Set(ByVal value As String)
	vPrecio13 = value
    End Set
    End Property

    Public Property Precio14() As String 
    Get
    Return vPrecio14
    End Get
    Set(ByVal value As String)
	vPrecio14 = value
    End Set
    End Property

    Public Property Precio15() As String 
    Get
    Return vPrecio15
    End Get
    Set(ByVal value As String)
	vPrecio15 = value
    End Set
    End Property

    Public Property Precio16() As String 
    Get
    Return vPrecio16
    End Get
    Set(ByVal value As String)
	vPrecio16 = value
    End Set
    End Property

    Public Property Precio17() As String 
    Get
    Return vPrecio17
    End Get
    Set(ByVal value As String)
	vPrecio17 = value
    End Set
    End Property

    Public Property Precio18() As String 
    Get
    Return vPrecio18
    End Get
    Set(ByVal value As String)
	vPrecio18 = value
    End Set
    End Property

    Public Property Precio19() As String 
    Get
    Return vPrecio19
    End Get
    Set(ByVal value As String)
	vPrecio19 = value
    End Set
    End Property

    Public Property Precio20() As String 
    Get
    Return vPrecio20
    End Get
    Set(ByVal value As String)
	vPrecio20 = value
    End Set
    End Property

    Public Property AplicaIVA() As String 
    Get
    Return vAplicaIVA
    End Get
    Set(ByVal value As String)
	vAplicaIVA = value
    End Set
    End Property

    Public Property PorcentajeUtilidad() As String 
    Get
    Return vPorcentajeUtilidad
    End Get
    Set(ByVal value As String)
	vPorcentajeUtilidad = value
    End Set
    End Property

    Public Property PorcentajeIEPS() As String 
    Get
    Return vPorcentajeIEPS
    End Get
    Set(ByVal value As String)
	vPorcentajeIEPS = value
    End Set
    End Property

End Class
