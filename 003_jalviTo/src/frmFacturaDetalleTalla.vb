''' <summary>
''' Reparte la cantidad vendida de un renglón entre las tallas y colores del producto
''' (ProductosTallaColor); el renglón guarda "(ids);(cantidades)" en clidProductoTallas.
''' </summary>
Public Class frmFacturaDetalleTalla
    Inherits frmFacturaDetalleLote

    Public Sub New(ByVal idProducto As Object, ByVal CantidadVendida As Object, ByVal FilaAgregada As Integer, ByVal Capturados As String)
        MyBase.New(idProducto, CantidadVendida, FilaAgregada, Capturados)
        ColumnaDetalle = "clidProductoTallas"
        Me.Name = "frmFacturaDetalleTalla"
        Me.Text = "Tallas y colores"
    End Sub

    Protected Overrides Function ConsultaDisponibles() As String
        Return "SELECT idProductoTallaColor as id, isnull(Codigo,'') + ' ' + isnull(idTalla,'') + ' ' + isnull(idColor,'') as Descripcion, isnull(ExistenciaTallaColor,0) as Existencia FROM ProductosTallaColor WHERE idProducto = @idProducto ORDER BY idTalla, idColor"
    End Function
End Class
