''' <summary>
''' Holds product data in public fields whose defaults are zero and empty strings.
''' </summary>
Public Class TProductoJson
    Public producto_id As Integer = 0
    Public nombre As String = ""
    Public existencia As Double = 0
    Public precio As Double = 0
    Public precio_iva As Double = 0
    Public sucursal_id As Integer = 0
    Public unidad_medida As String = ""
End Class
