''' <summary>
''' Keeps one record keyed by idEmpresaCertificado and idEmpresa. It pairs the RutaCertificado and
''' RutaLlavePrivada paths with Certificado and LlavePrivada content, plus a
''' VigenciaDesde/VigenciaHasta pair, Serie and Contrasea, all as text properties that start at ""
''' and return exactly what was last assigned.
''' </summary>
Public Class TEmpresaCertificado

    Private vidEmpresaCertificado As String = ""
    Private vidEmpresa As String = ""
    ''' <summary>
    ''' The path fields and the content fields are independent: setting RutaCertificado does not
    ''' read the file or update Certificado, and likewise for the private-key pair.
    ''' </summary>
    Private vRutaCertificado As String = ""
    Private vRutaLlavePrivada As String = ""
    ''' <summary>
    ''' VigenciaDesde and VigenciaHasta are unchecked text. Nothing ensures that Desde precedes
    ''' Hasta, and a string comparison orders them by date only when both use one fixed-width,
    ''' year-first layout.
    ''' </summary>
    Private vVigenciaDesde As String = ""
    Private vVigenciaHasta As String = ""
    ''' <summary>
    ''' Not computed from VigenciaHasta; it keeps whatever was last assigned.
    ''' </summary>
    Private vAvisoVencimiento As String = ""
    ''' <summary>
    ''' Serie is not checked against Certificado, so a mismatched pair is stored without complaint.
    ''' </summary>
    Private vSerie As String = ""
    Private vCertificado As String = ""
    Private vLlavePrivada As String = ""
    Private vContrasea As String = ""

    Public Property idEmpresaCertificado() As String 
    Get
    Return vidEmpresaCertificado
    End Get
    Set(ByVal value As String)
	vidEmpresaCertificado = value
    End Set
    End Property

    Public Property idEmpresa() As String 
    Get
    Return vidEmpresa
    End Get
    Set(ByVal value As String)
	vidEmpresa = value
    End Set
    End Property

    Public Property RutaCertificado() As String 
    Get
    Return vRutaCertificado
    End Get
    Set(ByVal value As String)
	vRutaCertificado = value
    End Set
    End Property

    Public Property RutaLlavePrivada() As String 
    Get
    Return vRutaLlavePrivada
    End Get
    Set(ByVal value As String)
	vRutaLlavePrivada = value
    End Set
    End Property

    Public Property VigenciaDesde() As String 
    Get
    Return vVigenciaDesde
    End Get
    Set(ByVal value As String)
	vVigenciaDesde = value
    End Set
    End Property

    Public Property VigenciaHasta() As String 
    Get
    Return vVigenciaHasta
    End Get
    Set(ByVal value As String)
	vVigenciaHasta = value
    End Set
    End Property

    Public Property AvisoVencimiento() As String 
    Get
    Return vAvisoVencimiento
    End Get
    Set(ByVal value As String)
	vAvisoVencimiento = value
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

    Public Property Certificado() As String 
    Get
    Return vCertificado
    End Get
    Set(ByVal value As String)
	vCertificado = value
    End Set
    End Property

    Public Property LlavePrivada() As String 
    Get
    Return vLlavePrivada
    End Get
    Set(ByVal value As String)
	vLlavePrivada = value
    End Set
    End Property

    Public Property Contrasea() As String 
    Get
    Return vContrasea
    End Get
    Set(ByVal value As String)
	vContrasea = value
    End Set
    End Property

End Class
