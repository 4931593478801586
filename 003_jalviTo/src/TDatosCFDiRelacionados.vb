''' <summary>
''' Carries one related entry, idFacturaRelacionada, UUID and Folio, as string properties that
''' default to empty strings and are stored unchecked.
''' </summary>
Public Class TDatosCFDiRelacionados

    Dim vidFacturaRelacionada As String = ""
    Public Property idFacturaRelacionada() As String
        Get
            Return vidFacturaRelacionada
        End Get
        Set(ByVal value As String)
            vidFacturaRelacionada = value
        End Set
    End Property

    ''' <summary>
    ''' Any text is accepted as UUID; no format is enforced here.
    ''' </summary>
    Dim vUUID As String = ""
    Public Property UUID() As String
        Get
            Return vUUID
        End Get
        Set(ByVal value As String)
            vUUID = value
        End Set
    End Property

    Dim vFolio As String = ""
    Public Property Folio() As String
        Get
            Return vFolio
        End Get
        Set(ByVal value As String)
            vFolio = value
        End Set
    End Property

End Class
