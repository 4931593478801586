Imports ClassDatos.datos

''' <summary>
''' Lots of a purchase line: lot, expiry date and the quantity of each, adding up to the line's
''' quantity. Saving keeps each lot in ProductosDetalle and puts "(ids);(quantities)" in the
''' line's series column of the purchase; saving the purchase adds the quantities to the lots.
''' </summary>
Public Class frmCompraLotes
    Inherits Telerik.WinControls.UI.ShapedForm

    Private ld_idProducto, ld_idProductoSerie, ld_idCompra, ld_idCompraDetalle As String
    Private ld_Cantidad As Double
    Private ld_Indice As Integer

    Public Sub New(ByVal idProducto As String, ByVal Cantidad As String, ByVal indice As Integer, ByVal idProductoSerie As String, ByVal idCompra As String, ByVal idCompraDetalle As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ld_idProducto = idProducto
        ld_Cantidad = Val(Cantidad)
        ld_Indice = indice
        ld_idProductoSerie = If(idProductoSerie, "")
        ld_idCompra = If(idCompra, "")
        ld_idCompraDetalle = If(idCompraDetalle, "")
    End Sub

    Private Sub frmCompraLotes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProducto.Text = CStr(fnEjecutaINV("SELECT Producto FROM Productos WHERE idProducto = @id", "@id", ld_idProducto)) & "   Cantidad: " & ld_Cantidad
        Dim Partes() As String = (ld_idProductoSerie & ";").Split(";"c)
        Dim ids() As String = Partes(0).Replace("(", "").Replace(")", "").Split(","c)
        Dim cants() As String = Partes(1).Replace("(", "").Replace(")", "").Split(","c)
        For i As Integer = 0 To ids.Length - 1
            If ids(i) = "" Then Continue For
            For Each r As DataRow In fnConsultaINV("SELECT Lote, Caducidad FROM ProductosDetalle WHERE idProductoDetalle = @id", "@id", ids(i)).Rows
                dgLotes.Rows.Add(ids(i), r("Lote"), If(IsDBNull(r("Caducidad")), "", Format(r("Caducidad"), "dd/MM/yyyy")), If(i < cants.Length, cants(i), ""))
            Next
        Next
        If dgLotes.Rows.Count = 0 Then dgLotes.Rows.Add("", "", "", ld_Cantidad)
        btnGuardar.Enabled = ld_idCompra = "" Or ld_idProductoSerie = ""
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        dgLotes.Rows.Add("", "", "", "")
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        dgLotes.EndEdit()
        Dim Suma As Double = 0
        For Each row As DataGridViewRow In dgLotes.Rows
            If CStr(If(row.Cells("clLote").Value, "")).Trim = "" Or Val(CStr(row.Cells("clCantidadLote").Value)) <= 0 Then
                ShowErrorMessage("Capture el lote y su cantidad.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            If CStr(If(row.Cells("clCaducidad").Value, "")).Trim <> "" AndAlso Not IsDate(row.Cells("clCaducidad").Value) Then
                ShowErrorMessage("La caducidad del lote " & CStr(row.Cells("clLote").Value) & " no es una fecha.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            Suma += Val(CStr(row.Cells("clCantidadLote").Value))
        Next
        If Math.Round(Suma, 6) <> Math.Round(ld_Cantidad, 6) Then
            ShowErrorMessage("La suma de los lotes (" & Suma & ") debe ser igual a la cantidad comprada (" & ld_Cantidad & ").", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim ids As New List(Of String), cants As New List(Of String)
        For Each row As DataGridViewRow In dgLotes.Rows
            Dim Caducidad As Object = If(CStr(If(row.Cells("clCaducidad").Value, "")).Trim = "", Nothing, FechaISO(CStr(row.Cells("clCaducidad").Value)))
            If CStr(row.Cells("clidProductoDetalle").Value) = "" Then
                row.Cells("clidProductoDetalle").Value = CStr(fnEjecutaINV("INSERT INTO ProductosDetalle (idProducto, Lote, Caducidad, ACTIVO, ExistenciaDetalle) VALUES (@id, @Lote, @Caducidad, 1, 0); SELECT SCOPE_IDENTITY()",
                                                                          "@id", ld_idProducto, "@Lote", CStr(row.Cells("clLote").Value).Trim, "@Caducidad", Caducidad))
            Else
                fnEjecutaINV("UPDATE ProductosDetalle SET Lote = @Lote, Caducidad = @Caducidad WHERE idProductoDetalle = @idDet", "@Lote", CStr(row.Cells("clLote").Value).Trim, "@Caducidad", Caducidad, "@idDet", row.Cells("clidProductoDetalle").Value)
            End If
            ids.Add(CStr(row.Cells("clidProductoDetalle").Value))
            cants.Add(CStr(Val(CStr(row.Cells("clCantidadLote").Value))))
        Next
        Dim Lista As String = "(" & String.Join(",", ids) & ");(" & String.Join(",", cants) & ")"
        Dim f As frmCompras = fnFormaAbierta(Of frmCompras)()
        If f IsNot Nothing AndAlso ld_Indice < f.dgDetalle.Rows.Count Then f.dgDetalle.Rows(ld_Indice).Cells("clidProductoSeries").Value = Lista
        If ld_idCompraDetalle <> "" Then fnEjecutaINV("UPDATE ComprasDetalle SET idProductoSeries = @ids WHERE idCompraDetalle = @idDet", "@ids", Lista, "@idDet", ld_idCompraDetalle)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
