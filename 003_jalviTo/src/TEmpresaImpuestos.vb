''' <summary>
''' Carries per-company tax settings as six strings tied to a company through idEmpresa. Each
''' property passes its value straight to or from its private field, which starts at "", with no
''' conversion. Rate values therefore stay text, and any arithmetic depends on the caller parsing
''' them.
''' </summary>
Public Class TEmpresaImpuestos
    Private vidEmpresa As String = ""
    Private vIVA As String = ""
    Private vRetencionISR As String = ""
    Private vRetencionIVA As String = ""
    Private vISSH As String = ""
    Private vIMCD As String = ""

    Public Property idEmpresa() As String
        Get
            Return vidEmpresa
        End Get
        Set(ByVal Value As String)
            vidEmpresa = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored exactly as given; "16" and "0.16" are both kept verbatim, and this class does not say
    ''' which form is meant.
    ''' </summary>
    Public Property IVA() As String
        Get
            Return vIVA
        End Get
        Set(ByVal Value As String)
            vIVA = Value
        End Set
    End Property

    Public Property RetencionISR() As String
        Get
            Return vRetencionISR
        End Get
        Set(ByVal Value As String)
            vRetencionISR = Value
        End Set
    End Property

    Public Property RetencionIVA() As String
        Get
            Return vRetencionIVA
        End Get
        Set(ByVal Value As String)
            vRetencionIVA = Value
        End Set
    End Property

    Public Property ISSH() As String
        Get
            Return vISSH
        End Get
        Set(ByVal Value As String)
            vISSH = Value
        End Set
    End Property

    Public Property IMCD() As String
        Get
            Return vIMCD
        End Get
        Set(ByVal Value As String)
            vIMCD = Value
        End Set
    End Property

End Class
