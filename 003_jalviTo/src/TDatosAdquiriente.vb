''' <summary>
''' Holds one record of plain string properties: idDatosAdquiriente, idFacturaNotaria, a name split
''' into Nombre, ApellidoPaterno and ApellidoMaterno, RFC, CURP and Porcentaje. Every backing field
''' starts as an empty string, so a property read before assignment returns an empty string rather
''' than Nothing. Setters store values as given, with no trimming or validation.
''' </summary>
Public Class TDatosAdquiriente

    ''' <summary>
    ''' Empty-string defaults let callers concatenate or compare without first checking for Nothing.
    ''' </summary>
    Dim vidDatosAdquiriente As String = ""
    Public Property idDatosAdquiriente() As String
        Get
            Return vidDatosAdquiriente
        End Get
        Set(ByVal value As String)
            vidDatosAdquiriente = value
        End Set
    End Property

    Dim vidFacturaNotaria As String = ""
    Public Property idFacturaNotaria() As String
        Get
            Return vidFacturaNotaria
        End Get
        Set(ByVal value As String)
            vidFacturaNotaria = value
        End Set
    End Property

    Dim vNombre As String = ""
    Public Property Nombre() As String
        Get
            Return vNombre
        End Get
        Set(ByVal value As String)
            vNombre = value
        End Set
    End Property

    Dim vApellidoPaterno As String = ""
    Public Property ApellidoPaterno() As String
        Get
            Return vApellidoPaterno
        End Get
        Set(ByVal value As String)
            vApellidoPaterno = value
        End Set
    End Property

    Dim vApellidoMaterno As String = ""
    Public Property ApellidoMaterno() As String
        Get
            Return vApellidoMaterno
        End Get
        Set(ByVal value As String)
            vApellidoMaterno = value
        End Set
    End Property

    Dim vRFC As String = ""
    Public Property RFC() As String
        Get
            Return vRFC
        End Get
        Set(ByVal value As String)
            vRFC = value
        End Set
    End Property

    Dim vCURP As String = ""
    Public Property CURP() As String
        Get
            Return vCURP
        End Get
        Set(ByVal value As String)
            vCURP = value
        End Set
    End Property

    ''' <summary>
    ''' Porcentaje is kept as text, so any numeric parsing or range check must happen where the
    ''' value is used.
    ''' </summary>
    Dim vPorcentaje As String = ""
    Public Property Porcentaje() As String
        Get
            Return vPorcentaje
        End Get
        Set(ByVal value As String)
            vPorcentaje = value
        End Set
    End Property

End Class
