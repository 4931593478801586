' Replies of the phone top-up web API, read with Newtonsoft.Json. The property names are the
' JSON keys; only the keys the top-up forms read are declared, every value as text.

''' <summary>
''' Reply of RegistroCuenta: success, an error message, and the new account in data.
''' </summary>
Public Class RecargaAltaUsuario
    Public Property success As Boolean
    Public Property message As String
    Public Property data As RecargaAltaUsuarioCuenta
End Class

Public Class RecargaAltaUsuarioCuenta
    Public Property cuentaID As String
    Public Property dominio As String
    Public Property email As String
    Public Property envioEmail As String
    Public Property Nombre As String
    Public Property NombreCompleto As String
    Public Property NumeroCuenta As String
    Public Property password As String
    Public Property perfilID As String
    Public Property ReferenciaPagos As String
    Public Property ReportarCompraKEY As String
    Public Property ReportarCompraURL As String
    Public Property RolDefault As String
    Public Property Status As String
    Public Property uid As String
    Public Property Usuario As String
    Public Property usuarioID As String
    Public Property via As String
    ''' <summary>The web-service key and NIP of the account.</summary>
    Public Property ws As RecargaAltaUsuarioWs
End Class

Public Class RecargaAltaUsuarioWs
    Public Property key As String
    Public Property nip As String
End Class

''' <summary>
''' Reply of a failed call: its message.
''' </summary>
Public Class ErrorResponse
    Public Property message As String
End Class

''' <summary>
''' Reply of the account report: one ReporteCuenta per movement in data.
''' </summary>
Public Class RecargaReporteCuenta
    Public Property data As List(Of ReporteCuenta)
End Class

''' <summary>
''' One movement of the top-up account. The service's key "Saldo Final" is renamed to SaldoFinal
''' by frmRecargasReporte before it is read.
''' </summary>
Public Class ReporteCuenta
    Public Property TransID As String
    Public Property Fecha As String
    Public Property Carrier As String
    Public Property Telefono As String
    Public Property Folio As String
    Public Property Status As String
    Public Property Monto As String
    Public Property Cargo As String
    Public Property Abono As String
    Public Property Bolsa As String
    Public Property Comision As String
    Public Property SaldoFinal As String
End Class
