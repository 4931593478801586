''' <summary>
''' Carries the header data of one payroll run: identifiers, description, start, end and payment
''' dates, days paid, type and periodicity references, and resource origin and amount. Every value,
''' including dates and counts, is a string that its property passes through unchanged, starting
''' from "". Nothing here checks that the start date comes before the end date or that the day count
''' matches that range.
''' </summary>
Public Class TNomina
    Private vidNomina As String = ""
    Private vidEmpresa As String = ""
    Private vDescripcion As String = ""
    ''' <summary>
    ''' Dates are text, so comparing two as strings orders them correctly only when both use the
    ''' same fixed-width, year-first format.
    ''' </summary>
    Private vFechaInicialPago As String = ""
    Private vFechaFinalPago As String = ""
    Private vFechaPago As String = ""
    ''' <summary>
    ''' A number held as text; for days 1 to 15 of a month a caller would store "15", because the
    ''' class does not compute it from the two dates.
    ''' </summary>
    Private vNumDiasPagados As String = ""
    Private vidTipoNomina As String = ""
    ''' <summary>
    ''' Set independently of vClavePeriodicidadPago, so nothing keeps the identifier and the key in
    ''' agreement.
    ''' </summary>
    Private vidPeriodicidadPago As String = ""
    Private vClavePeriodicidadPago As String = ""
    Private vidOrigenRecurso As String = ""
    ''' <summary>
    ''' Amount as text; the "" default for an unset value is distinct from "0".
    ''' </summary>
    Private vMontoRecursoPropio As String = ""

    Public Property idNomina() As String
        Get
            Return vidNomina
        End Get
        Set(ByVal Value As String)
            vidNomina = Value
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
    Public Property Descripcion() As String
        Get
            Return vDescripcion
        End Get
        Set(ByVal Value As String)
            vDescripcion = Value
        End Set
    End Property
    Public Property FechaInicialPago() As String
        Get
            Return vFechaInicialPago
        End Get
        Set(ByVal Value As String)
            vFechaInicialPago = Value
        End Set
    End Property
    Public Property FechaFinalPago() As String
        Get
            Return vFechaFinalPago
        End Get
        Set(ByVal Value As String)
            vFechaFinalPago = Value
        End Set
    End Property
    Public Property FechaPago() As String
        Get
            Return vFechaPago
        End Get
        Set(ByVal Value As String)
            vFechaPago = Value
        End Set
    End Property
    Public Property NumDiasPagados() As String
        Get
            Return vNumDiasPagados
        End Get
        Set(ByVal Value As String)
            vNumDiasPagados = Value
        End Set
    End Property
    Public Property idTipoNomina() As String
        Get
            Return vidTipoNomina
        End Get
        Set(ByVal Value As String)
            vidTipoNomina = Value
        End Set
    End Property
    Public Property idPeriodicidadPago() As String
        Get
            Return vidPeriodicidadPago
        End Get
        Set(ByVal Value As String)
            vidPeriodicidadPago = Value
        End Set
    End Property
    Public Property ClavePeriodicidadPago() As String
        Get
            Return vClavePeriodicidadPago
        End Get
        Set(ByVal Value As String)
            vClavePeriodicidadPago = Value
        End Set
    End Property
    Public Property idOrigenRecurso() As String
        Get
            Return vidOrigenRecurso
        End Get
        Set(ByVal Value As String)
            vidOrigenRecurso = Value
        End Set
    End Property
    Public Property MontoRecursoPropio() As String
        Get
            Return vMontoRecursoPropio
        End Get
        Set(ByVal Value As String)
            vMontoRecursoPropio = Value
        End Set
    End Property
End Class
