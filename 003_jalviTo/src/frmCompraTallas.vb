Imports ClassDatos.datos

''' <summary>
''' Sizes and colours of a purchase line, adding up to the line's quantity. Saving makes sure each
''' size and colour of the product exists in the purchase's warehouse (ProductosTallaColor) and
''' puts "(ids);(quantities)" in the line's sizes column; saving the purchase adds the quantities.
''' </summary>
Public Class frmCompraTallas
    Inherits Telerik.WinControls.UI.ShapedForm

    Private ld_idProducto, ld_idProductoTalla, ld_idCompra, ld_idCompraDetalle As String
    Private ld_Cantidad As Double
    Private ld_Indice As Integer

    Public Sub New(ByVal idProducto As String, ByVal Cantidad As String, ByVal indice As Integer, ByVal idProductoTalla As String, ByVal idCompra As String, ByVal idCompraDetalle As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ld_idProducto = idProducto
        ld_Cantidad = Val(Cantidad)
        ld_Indice = indice
        ld_idProductoTalla = If(idProductoTalla, "")
        ld_idCompra = If(idCompra, "")
        ld_idCompraDetalle = If(idCompraDetalle, "")
    End Sub

    Private Sub frmCompraTallas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProducto.Text = CStr(fnEjecutaINV("SELECT Producto FROM Productos WHERE idProducto = @id", "@id", ld_idProducto)) & "   Cantidad: " & ld_Cantidad
        FillTallas(cbTalla)
        FillColores(cbColor)
        Dim Partes() As String = (ld_idProductoTalla & ";").Split(";"c)
        Dim ids() As String = Partes(0).Replace("(", "").Replace(")", "").Split(","c)
        Dim cants() As String = Partes(1).Replace("(", "").Replace(")", "").Split(","c)
        For i As Integer = 0 To ids.Length - 1
            If ids(i) = "" Then Continue For
            For Each r As DataRow In fnConsultaINV("SELECT idTalla, idColor FROM ProductosTallaColor WHERE idProductoTallaColor = @id", "@id", ids(i)).Rows
                dgTallas.Rows.Add(r("idTalla"), r("idTalla"), r("idColor"), r("idColor"), If(i < cants.Length, cants(i), ""))
            Next
        Next
        btnGuardar.Enabled = ld_idCompra = "" Or ld_idProductoTalla = ""
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If Val(CStr(cbTalla.SelectedValue)) = 0 Or Val(CStr(cbColor.SelectedValue)) = 0 Or Val(txtCantidad.Text) <= 0 Then
            ShowErrorMessage("Seleccione talla, color y cantidad.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        dgTallas.Rows.Add(cbTalla.SelectedValue, cbTalla.Text, cbColor.SelectedValue, cbColor.Text, Val(txtCantidad.Text))
        txtCantidad.Text = ""
    End Sub

    Private Sub dgTallas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTallas.CellContentClick
        If e.RowIndex >= 0 AndAlso dgTallas.Columns(e.ColumnIndex).Name = "clBtnEliminar" Then dgTallas.Rows.RemoveAt(e.RowIndex)
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim Suma As Double = 0
        For Each row As DataGridViewRow In dgTallas.Rows
            Suma += Val(CStr(row.Cells("clCantidadTalla").Value))
        Next
        If dgTallas.Rows.Count = 0 Or Math.Round(Suma, 6) <> Math.Round(ld_Cantidad, 6) Then
            ShowErrorMessage("La suma de tallas y colores (" & Suma & ") debe ser igual a la cantidad comprada (" & ld_Cantidad & ").", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim f As frmCompras = fnFormaAbierta(Of frmCompras)()
        Dim idAlmacen As Integer = If(f Is Nothing, 0, CInt(Val(CStr(f.cbAlmacen.SelectedValue))))
        Dim Identificador As String = CStr(fnEjecutaINV("SELECT Identificador FROM Productos WHERE idProducto = @id", "@id", ld_idProducto))
        Dim ids As New List(Of String), cants As New List(Of String)
        For Each row As DataGridViewRow In dgTallas.Rows
            Dim id As Object = fnEjecutaINV("SELECT idProductoTallaColor FROM ProductosTallaColor WHERE idProducto = @id AND idTalla = @idTalla AND idColor = @idColor AND ISNULL(idAlmacen,0) = @idAlmacen",
                                            "@id", ld_idProducto, "@idTalla", CStr(row.Cells("clidTalla").Value), "@idColor", CStr(row.Cells("clidColor").Value), "@idAlmacen", idAlmacen)
            If id Is Nothing OrElse IsDBNull(id) Then
                id = fnEjecutaINV("INSERT INTO ProductosTallaColor (idProducto, idTalla, idColor, idAlmacen, ExistenciaTallaColor, Codigo) VALUES (@id, @idTalla, @idColor, @idAlmacen, 0, @Codigo); SELECT SCOPE_IDENTITY()",
                                  "@id", ld_idProducto, "@idTalla", CStr(row.Cells("clidTalla").Value), "@idColor", CStr(row.Cells("clidColor").Value), "@idAlmacen", idAlmacen,
                                  "@Codigo", Identificador & CStr(row.Cells("clidTalla").Value) & CStr(row.Cells("clidColor").Value))
            End If
            ids.Add(CStr(CInt(id)))
            cants.Add(CStr(Val(CStr(row.Cells("clCantidadTalla").Value))))
        Next
        Dim Lista As String = "(" & String.Join(",", ids) & ");(" & String.Join(",", cants) & ")"
        If f IsNot Nothing AndAlso ld_Indice < f.dgDetalle.Rows.Count Then f.dgDetalle.Rows(ld_Indice).Cells("clidProductoTallas").Value = Lista
        If ld_idCompraDetalle <> "" Then fnEjecutaINV("UPDATE ComprasDetalle SET idProductoTallas = @ids WHERE idCompraDetalle = @idDet", "@ids", Lista, "@idDet", ld_idCompraDetalle)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
