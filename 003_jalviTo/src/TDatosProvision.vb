''' <summary>
''' Holds a record key, an idFacturaNotaria reference and six more text values ending in Total, with
''' plain get/set properties that start at "" and do no arithmetic.
''' </summary>
Public Class TDatosProvision

    Private vidDatosProvision As String = ""
    ''' <summary>
    ''' This field has the same name and type as the one in TDescripcionInmueble, but nothing here
    ''' ties the two records together or checks that the values match.
    ''' </summary>
    Private vidFacturaNotaria As String = ""
    Private vDerecho_Reg_Pub_Propiedad As String = ""
    Private vAvaluos_Gastos As String = ""
    Private vImpuesto_Traslado_Dominio As String = ""
    Private vISR As String = ""
    Private vIVA As String = ""
    ''' <summary>
    ''' Total is not computed. With the five values before it set to "100", "50", "20", "10" and
    ''' "16", Total still reads "" until it is assigned, not "196", so whoever fills the others must
    ''' set it too.
    ''' </summary>
    Private vTotal As String = ""

    Public Property idDatosProvision() As String 
    Get
    Return vidDatosProvision
    End Get
    Set(ByVal value As String)
	vidDatosProvision = value
    End Set
    End Property

    Public Property idFacturaNotaria() As String 
    Get
    Return vidFacturaNotaria
    End Get
    Set(ByVal value As String)
	vidFacturaNotaria = value
    End Set
    End Property

    Public Property Derecho_Reg_Pub_Propiedad() As String 
    Get
    Return vDerecho_Reg_Pub_Propiedad
    End Get
    Set(ByVal value As String)
	vDerecho_Reg_Pub_Propiedad = value
    End Set
    End Property

    Public Property Avaluos_Gastos() As String 
    Get
    Return vAvaluos_Gastos
    End Get
    Set(ByVal value As String)
	vAvaluos_Gastos = value
    End Set
    End Property

    Public Property Impuesto_Traslado_Dominio() As String 
    Get
    Return vImpuesto_Traslado_Dominio
    End Get
    Set(ByVal value As String)
	vImpuesto_Traslado_Dominio = value
    End Set
    End Property

    Public Property ISR() As String 
    Get
    Return vISR
    End Get
    Set(ByVal value As String)
	vISR = value
    End Set
    End Property

    Public Property IVA() As String 
    Get
    Return vIVA
    End Get
    Set(ByVal value As String)
	vIVA = value
    End Set
    End Property

    Public Property Total() As String 
    Get
    Return vTotal
    End Get
    Set(ByVal value As String)
	vTotal = value
    End Set
    End Property

End Class
