''' <summary>Lo que la pantalla de mesas consulta de una mesa y de un mesero.</summary>
Partial Public Class frmZonasMesas

    ''' <summary>Cuentas de la mesa en cierre (cuenta impresa, sin cobrar: Estatus 'P').</summary>
    Private Function fnCuentaCerrada(ByVal vidMesa As Object) As Integer
        Return CInt(fnEjecutaINV("Select count(*) from RestaurantCuenta where idMesa = @idMesa and Estatus = 'P'", "@idMesa", Val(vidMesa)))
    End Function

    ''' <summary>Nombre del mesero; "" si no existe.</summary>
    Private Function fnDameNombreMesero(ByVal vidMesero As Object) As String
        Return CStr(If(fnEjecutaINV("Select Nombre from RestaurantMeseros where idMesero = @idMesero", "@idMesero", Val(vidMesero)), ""))
    End Function
End Class
