''' <summary>
''' Turns several quotes of one customer that are not invoiced yet into the customer order being
''' captured (Ctrl+T in the order form): their lines pass to the order, and saving the order marks
''' the quotes as taken.
''' </summary>
Public Class frmConvertirVariasCotizacionesPedidoCliente
    Inherits frmConvertirVariasCotizaciones33

    Public Sub New()
        MyBase.New()
        Me.Name = "frmConvertirVariasCotizacionesPedidoCliente"
        Me.Text = "Convertir cotizaciones en pedido"
    End Sub

    Protected Overrides Sub Convertir(ByVal vPedido As Object, ByVal vIds As List(Of Integer))
        Dim f As frmPedidosCliente = CType(vPedido, frmPedidosCliente)
        Dim dg As DataGridView = f.dgDetalle
        Dim vRenglones As New List(Of Object())
        For Each vId As Integer In vIds
            f.BuscarDetallesCotizacion(vId)
            For Each r As DataGridViewRow In dg.Rows
                Dim vValores(dg.Columns.Count - 1) As Object
                For c As Integer = 0 To dg.Columns.Count - 1
                    vValores(c) = r.Cells(c).Value
                Next
                vRenglones.Add(vValores)
            Next
        Next
        dg.Rows.Clear()
        For Each vValores As Object() In vRenglones
            dg.Rows.Add(vValores)
        Next
        f.vidCotiz = vIds(0)
        f.vidCotizacionesFacturar = "(" & String.Join(",", vIds) & ",)"
    End Sub
End Class
