''' <summary>Lleva a la factura los renglones de pedidos del cliente que aún no se facturan.</summary>
Public Class frmConvertirVariosPedidosCliente33
    Inherits frmConvertirVariasCotizaciones33

    Public Sub New()
        MyBase.New()
        Me.Name = "frmConvertirVariosPedidosCliente33"
        Me.Text = "Facturar pedidos de cliente"
    End Sub

    Protected Overrides Function Consulta() As String
        Return "SELECT P.idPedidoCliente as id, P.idCliente, P.NumeroPedidoCliente as Numero, P.Fecha, isnull(CL.Nombre, P.NombreCliente) as Cliente FROM PedidosCliente P LEFT JOIN Cliente CL ON CL.idCliente = P.idCliente WHERE P.idEmpresa = @idEmpresa and isnull(P.idFactura,0) = 0 and isnull(P.Estatus,'A') = 'A' and P.Fecha between @FechaInicial and @FechaFinal ORDER BY P.Fecha"
    End Function

    Protected Overrides Sub Convertir(ByVal vFactura As Object, ByVal vIds As List(Of Integer))
        For Each vId As Integer In vIds
            vFactura.BuscarDetallesPedidoCliente(vId)
        Next
        vFactura.vidPedido = vIds(0)
    End Sub
End Class
