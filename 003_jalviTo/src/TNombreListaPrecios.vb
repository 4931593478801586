''' <summary>
''' Holds the names of twenty price lists in twenty string fields, one per numbered slot. Each
''' PrecioN property reads or writes only vPrecioN, with no checking, and every field starts as "".
''' The slots are separate members, not an array, so choosing a list by number at run time needs
''' code that maps a number such as 7 to Precio7; nothing here does that mapping. Duplicate names
''' are allowed, because no property compares its value with the others.
''' </summary>
Public Class TNombreListaPrecios
    ''' <summary>
    ''' Slot 1 of 20; the digit in each field name is the only link between a slot and its position.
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
    ''' <summary>
    ''' Last field; each of the twenty fields has exactly one matching property below.
    ''' </summary>
    Private vPrecio20 As String = ""

    ''' <summary>
    ''' Takes any text; no property in this class parses or checks it as a number.
    ''' </summary>
    Public Property Precio1() As String
        Get
            Return vPrecio1
        End Get
        Set(ByVal Value As String)
            ' Assigning Nothing stores Nothing and replaces the "" default, because the setter
            ' copies whatever it is given.
            vPrecio1 = Value
        End Set
    End Property

    ''' <summary>
    ''' Independent of Precio1: changing one slot never touches another.
    ''' </summary>
    Public Property Precio2() As String
        Get
            Return vPrecio2
        End Get
        Set(ByVal Value As String)
            vPrecio2 = Value
        End Set
    End Property

    Public Property Precio3() As String
        Get
            Return vPrecio3
        End Get
        Set(ByVal Value As String)
            vPrecio3 = Value
        End Set
    End Property

    Public Property Precio4() As String
        Get
            Return vPrecio4
        End Get
        Set(ByVal Value As String)
            vPrecio4 = Value
        End Set
    End Property

    Public Property Precio5() As String
        Get
            Return vPrecio5
        End Get
        Set(ByVal Value As String)
            vPrecio5 = Value
        End Set
    End Property

    Public Property Precio6() As String
        Get
            Return vPrecio6
        End Get
        Set(ByVal Value As String)
            vPrecio6 = Value
        End Set
    End Property

    Public Property Precio7() As String
        Get
            Return vPrecio7
        End Get
        Set(ByVal Value As String)
            vPrecio7 = Value
        End Set
    End Property

    Public Property Precio8() As String
        Get
            Return vPrecio8
        End Get
        Set(ByVal Value As String)
            vPrecio8 = Value
        End Set
    End Property

    Public Property Precio9() As String
        Get
            Return vPrecio9
        End Get
        Set(ByVal Value As String)
            vPrecio9 = Value
        End Set
    End Property

    ''' <summary>
    ''' From slot 10 on the same pattern continues; a loop over "Precio" &amp; i would need
    ''' reflection or a Select Case, because the class offers no indexed access.
    ''' </summary>
    Public Property Precio10() As String
        Get
            Return vPrecio10
        End Get
        Set(ByVal Value As String)
            vPrecio10 = Value
        End Set
    End Property

    Public Property Precio11() As String
        Get
            Return vPrecio11
        End Get
        Set(ByVal Value As String)
            vPrecio11 = Value
        End Set
    End Property

    Public Property Precio12() As String
        Get
            Return vPrecio12
        End Get
        Set(ByVal Value As String)
            vPrecio12 = Value
        End Set
    End Property

    Public Property Precio13() As String
        Get
            Return vPrecio13
        End Get
        Set(ByVal Value As String)
            vPrecio13 = Value
        End Set
    End Property

    Public Property Precio14() As String
        Get
            Return vPrecio14
        End Get
        Set(ByVal Value As String)
            vPrecio14 = Value
        End Set
    End Property

    Public Property Precio15() As String
        Get
            Return vPrecio15
        End Get
        Set(ByVal Value As String)
            vPrecio15 = Value
        End Set
    End Property

    Public Property Precio16() As String
        Get
            Return vPrecio16
        End Get
        Set(ByVal Value As String)
            vPrecio16 = Value
        End Set
    End Property

    Public Property Precio17() As String
        Get
            Return vPrecio17
        End Get
        Set(ByVal Value As String)
            vPrecio17 = Value
        End Set
    End Property

    Public Property Precio18() As String
        Get
            Return vPrecio18
        End Get
        Set(ByVal Value As String)
            vPrecio18 = Value
        End Set
    End Property

    Public Property Precio19() As String
        Get
            Return vPrecio19
        End Get
        Set(ByVal Value As String)
            vPrecio19 = Value
        End Set
    End Property

    ''' <summary>
    ''' Slot 20 is the last; there is no slot 21 and no count property, so the limit of twenty is
    ''' fixed by the declarations themselves.
    ''' </summary>
    Public Property Precio20() As String
        Get
            Return vPrecio20
        End Get
        Set(ByVal Value As String)
            vPrecio20 = Value
        End Set
    End Property

End Class
