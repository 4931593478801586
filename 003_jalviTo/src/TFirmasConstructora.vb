''' <summary>
''' Holds six signature slots, each made of a name, a Cargo value and an Autoriza value, kept as
''' eighteen separate string fields. Every property reads or writes only its own field, and the
''' slots are not linked: filling slot 4 does not require slots 1 to 3. Fields start as "", so an
''' untouched slot reads as three empty strings, and the class enforces nothing beyond that. Because
''' the slots are named members rather than a list, code that walks them has to name each of the six
''' in turn.
''' </summary>
Public Class TFirmasConstructora
    ''' <summary>
    ''' Slot 1; Nombre1, Cargo1 and Autoriza1 belong together, and they stay consistent only if
    ''' whoever sets them keeps them so.
    ''' </summary>
    Private vNombre1 As String = ""
    Private vCargo1 As String = ""
    ''' <summary>
    ''' A string, not a Boolean, so which text counts as authorised is up to callers; "" is the
    ''' untouched default.
    ''' </summary>
    Private vAutoriza1 As String = ""
    Private vNombre2 As String = ""
    Private vCargo2 As String = ""
    Private vAutoriza2 As String = ""
    Private vNombre3 As String = ""
    Private vCargo3 As String = ""
    Private vAutoriza3 As String = ""
    Private vNombre4 As String = ""
    Private vCargo4 As String = ""
    Private vAutoriza4 As String = ""
    Private vNombre5 As String = ""
    Private vCargo5 As String = ""
    Private vAutoriza5 As String = ""
    Private vNombre6 As String = ""
    Private vCargo6 As String = ""
    Private vAutoriza6 As String = ""

    Public Property Nombre1() As String
        Get
            Return vNombre1
        End Get
        Set(ByVal Value As String)
            vNombre1 = Value
        End Set
    End Property

    Public Property Cargo1() As String
        Get
            Return vCargo1
        End Get
        Set(ByVal Value As String)
            vCargo1 = Value
        End Set
    End Property

    ''' <summary>
    ''' Independent of Nombre1: setting a name neither sets nor clears the matching Autoriza1 value.
    ''' </summary>
    Public Property Autoriza1() As String
        Get
            Return vAutoriza1
        End Get
        Set(ByVal Value As String)
            vAutoriza1 = Value
        End Set
    End Property

    Public Property Nombre2() As String
        Get
            Return vNombre2
        End Get
        Set(ByVal Value As String)
            vNombre2 = Value
        End Set
    End Property

    Public Property Cargo2() As String
        Get
            Return vCargo2
        End Get
        Set(ByVal Value As String)
            vCargo2 = Value
        End Set
    End Property

    Public Property Autoriza2() As String
        Get
            Return vAutoriza2
        End Get
        Set(ByVal Value As String)
            vAutoriza2 = Value
        End Set
    End Property

    Public Property Nombre3() As String
        Get
            Return vNombre3
        End Get
        Set(ByVal Value As String)
            vNombre3 = Value
        End Set
    End Property

    Public Property Cargo3() As String
        Get
            Return vCargo3
        End Get
        Set(ByVal Value As String)
            vCargo3 = Value
        End Set
    End Property

    Public Property Autoriza3() As String
        Get
            Return vAutoriza3
        End Get
        Set(ByVal Value As String)
            vAutoriza3 = Value
        End Set
    End Property

    Public Property Nombre4() As String
        Get
            Return vNombre4
        End Get
        Set(ByVal Value As String)
            vNombre4 = Value
        End Set
    End Property

    Public Property Cargo4() As String
        Get
            Return vCargo4
        End Get
        Set(ByVal Value As String)
            vCargo4 = Value
        End Set
    End Property

    Public Property Autoriza4() As String
        Get
            Return vAutoriza4
        End Get
        Set(ByVal Value As String)
            vAutoriza4 = Value
        End Set
    End Property

    Public Property Nombre5() As String
        Get
            Return vNombre5
        End Get
        Set(ByVal Value As String)
            vNombre5 = Value
        End Set
    End Property

    Public Property Cargo5() As String
        Get
            Return vCargo5
        End Get
        Set(ByVal Value As String)
            vCargo5 = Value
        End Set
    End Property

    Public Property Autoriza5() As String
        Get
            Return vAutoriza5
        End Get
        Set(ByVal Value As String)
            vAutoriza5 = Value
        End Set
    End Property

    ''' <summary>
    ''' Slot 6 follows the same three-field pattern as slots 1 to 5 and starts empty.
    ''' </summary>
    Public Property Nombre6() As String
        Get
            Return vNombre6
        End Get
        Set(ByVal Value As String)
            vNombre6 = Value
        End Set
    End Property

    Public Property Cargo6() As String
        Get
            Return vCargo6
        End Get
        Set(ByVal Value As String)
            vCargo6 = Value
        End Set
    End Property

    ''' <summary>
    ''' Last of the six slots; there is no bounds check because each slot is a fixed member rather
    ''' than an index.
    ''' </summary>
    Public Property Autoriza6() As String
        Get
            Return vAutoriza6
        End Get
        Set(ByVal Value As String)
            vAutoriza6 = Value
        End Set
    End Property

End Class
