Partial Public Class frmCotizaciones
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>Set by frmEditarArticuloCotizaciones: True when the user accepted the new quantity and price.</summary>
    Public EditarArticulo As Boolean
    Public nuevaCantidad As Double
    Public nuevoPrecio As Double
    ''' <summary>Almacén del usuario; 0 busca en el almacén elegido en cbAlmacen.</summary>
    Private idAlmacenUsuario As Integer = 0

    Private dragBoxFromMouseDown As Rectangle
    Private rowIndexFromMouseDown As Integer
    Private rowIndexOfItemUnderMouseToDrop As Integer

    ''' <summary>The company's tax rates, which the product lookups read, are loaded once.</summary>
    Private Sub frmCotizaciones_CargarImpuestos(sender As Object, e As EventArgs) Handles MyBase.Load
        If DatosEmpresaImpuestos.IVA = "" Then fnCargarDatosEmpresaImpuestos(DatosEmpresa.idEmpresa)
    End Sub

    ''' <summary>
    ''' Remembers the row under the pointer and the box the pointer must leave before Grid_MouseMove
    ''' starts dragging that row.
    ''' </summary>
    Private Sub Grid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgDetalle.MouseDown
        rowIndexFromMouseDown = dgDetalle.HitTest(e.X, e.Y).RowIndex
        If rowIndexFromMouseDown <> -1 Then
            Dim dragSize As Size = SystemInformation.DragSize
            dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
        Else
            dragBoxFromMouseDown = Rectangle.Empty
        End If
    End Sub

End Class
