Imports ClassDatos.datos

''' <summary>
''' The twenty sale prices of a purchased product, worked out from the new purchase price and each
''' price's margin (PorcentajePrecioN). Accepting keeps them in the purchase's DatosPreciosExtra,
''' and saving the purchase writes them to the product.
''' </summary>
Public Class frmActualizaPreciosExtras
    Inherits Telerik.WinControls.UI.ShapedForm

    Private ld_idProducto As String
    Private ld_PrecioInicial As Double
    Private ld_Indice As Integer

    Public Sub New(ByVal idProducto As String, ByVal PrecioInicial As String, ByVal indice As Integer)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ld_idProducto = idProducto
        ld_PrecioInicial = Val(PrecioInicial)
        ld_Indice = indice
    End Sub

    Private Sub frmActualizaPreciosExtras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim t As DataTable = fnConsultaINV("SELECT * FROM Productos WHERE idProducto = @id", "@id", ld_idProducto)
        If t.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = t.Rows(0)
        lblProducto.Text = CStr(r("Producto")) & "   Precio de compra: " & Format(ld_PrecioInicial, "c")
        Dim Nombres As DataTable = fnConsultaINV("SELECT TOP 1 * FROM nombrelistaprecios")
        Dim Previo As TDatosPreciosExtras = Nothing
        Dim f As frmCompras = fnFormaAbierta(Of frmCompras)()
        If f IsNot Nothing Then Previo = f.DatosPreciosExtra.FirstOrDefault(Function(d) d.idProducto = ld_idProducto)
        For n As Integer = 1 To 20
            Dim Nombre As String = "Precio" & n
            If Nombres.Rows.Count > 0 AndAlso Not IsDBNull(Nombres.Rows(0)("Precio" & n)) Then Nombre = CStr(Nombres.Rows(0)("Precio" & n))
            Dim Porcentaje As Double = If(n > 1 AndAlso Not IsDBNull(r("PorcentajePrecio" & n)), CDbl(r("PorcentajePrecio" & n)), 0)
            Dim Precio As Double = If(Porcentaje <> 0, Math.Round(ld_PrecioInicial * (1 + Porcentaje / 100), 2), If(IsDBNull(r("Precio" & n)), 0, CDbl(r("Precio" & n))))
            If Previo IsNot Nothing AndAlso CStr(CallByName(Previo, "Precio" & n, CallType.Get)) <> "" Then Precio = Val(CStr(CallByName(Previo, "Precio" & n, CallType.Get)))
            dgPrecios.Rows.Add(n, Nombre, Porcentaje, Precio)
        Next
    End Sub

    ''' <summary>A margin typed in a row sets its price from the purchase price.</summary>
    Private Sub dgPrecios_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgPrecios.CellEndEdit
        If dgPrecios.Columns(e.ColumnIndex).Name = "clPorcentaje" Then
            dgPrecios.Rows(e.RowIndex).Cells("clPrecio").Value = Math.Round(ld_PrecioInicial * (1 + Val(CStr(dgPrecios.Rows(e.RowIndex).Cells("clPorcentaje").Value)) / 100), 2)
        End If
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        dgPrecios.EndEdit()
        Dim f As frmCompras = fnFormaAbierta(Of frmCompras)()
        If f Is Nothing Then Me.Close() : Exit Sub
        Dim Datos As New TDatosPreciosExtras
        Datos.idProducto = ld_idProducto
        For Each row As DataGridViewRow In dgPrecios.Rows
            CallByName(Datos, "Precio" & CStr(row.Cells("clNumero").Value), CallType.Let, CStr(Val(CStr(row.Cells("clPrecio").Value))))
        Next
        Dim Lista As List(Of TDatosPreciosExtras) = f.DatosPreciosExtra.Where(Function(d) d.idProducto <> ld_idProducto).ToList
        Lista.Add(Datos)
        f.DatosPreciosExtra = Lista.ToArray
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
