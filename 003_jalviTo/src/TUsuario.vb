''' <summary>
''' What the signed-in user may do, read at login from the user's row in Usuarios. Each flag is
''' text, "1" granted and "0" denied, as the forms compare them; a flag the row leaves empty stays
''' "0". idVendedor is the user's salesman (Comisionista), "0" for none.
''' </summary>
Public Class TUsuario
    Public Property ExportarExcel As String = "0"
    Public Property ReportesTodosUsuarios As String = "0"
    Public Property PrecioCompra As String = "0"
    Public Property CancelarFacturas As String = "0"
    Public Property PtoVentaPrecio As String = "0"
    Public Property PtoVentaDescuento As String = "0"
    Public Property VerificarCobrosPagos As String = "0"
    Public Property CapturaPagosCobros As String = "0"
    Public Property EstatusPedaceria As String = "0"
    Public Property AgregarFamilias As String = "0"
    Public Property idVendedor As String = "0"
End Class
