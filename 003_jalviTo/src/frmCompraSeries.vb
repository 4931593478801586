Imports ClassDatos.datos

''' <summary>
''' Serial numbers of a purchase line: one per unit bought. Saving keeps them in ProductosDetalle
''' (active, one unit each) and puts their ids, as "(id1,id2,...)", in the line's series column of
''' the purchase, and in its saved line when the purchase is already saved.
''' </summary>
Public Class frmCompraSeries
    Inherits Telerik.WinControls.UI.ShapedForm

    Private ld_idProducto, ld_idProductoSerie, ld_idCompra, ld_idCompraDetalle As String
    Private ld_Cantidad, ld_Indice As Integer

    Public Sub New(ByVal idProducto As String, ByVal Cantidad As String, ByVal indice As Integer, ByVal idProductoSerie As String, ByVal idCompra As String, ByVal idCompraDetalle As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ld_idProducto = idProducto
        ld_Cantidad = CInt(Val(Cantidad))
        ld_Indice = indice
        ld_idProductoSerie = If(idProductoSerie, "")
        ld_idCompra = If(idCompra, "")
        ld_idCompraDetalle = If(idCompraDetalle, "")
    End Sub

    Private Sub frmCompraSeries_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProducto.Text = CStr(fnEjecutaINV("SELECT Producto FROM Productos WHERE idProducto = @id", "@id", ld_idProducto)) & "   Cantidad: " & ld_Cantidad
        For Each r As DataRow In fnConsultaINV("SELECT idProductoDetalle, Serie FROM ProductosDetalle WHERE idProducto = @id AND ',' + @ids + ',' LIKE '%,' + CONVERT(varchar(20), idProductoDetalle) + ',%' ORDER BY idProductoDetalle",
                                               "@id", ld_idProducto, "@ids", ld_idProductoSerie.Replace("(", "").Replace(")", "")).Rows
            dgSeries.Rows.Add(r("idProductoDetalle"), r("Serie"))
        Next
        While dgSeries.Rows.Count < ld_Cantidad
            dgSeries.Rows.Add("", "")
        End While
        ' A saved purchase has already moved its stock: its series are shown, not changed.
        btnGuardar.Enabled = ld_idCompra = "" Or ld_idProductoSerie = ""
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        dgSeries.EndEdit()
        Dim Series As New List(Of String)
        For Each row As DataGridViewRow In dgSeries.Rows
            Dim Serie As String = CStr(If(row.Cells("clSerie").Value, "")).Trim
            If Serie = "" Then
                ShowErrorMessage("Capture todas las series.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            If Series.Contains(Serie.ToUpper) Then
                ShowErrorMessage("La serie " & Serie & " está repetida.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            If CStr(row.Cells("clidProductoDetalle").Value) = "" AndAlso CInt(fnEjecutaINV("SELECT COUNT(*) FROM ProductosDetalle WHERE idProducto = @id AND Serie = @Serie", "@id", ld_idProducto, "@Serie", Serie)) > 0 Then
                ShowErrorMessage("La serie " & Serie & " ya existe para este producto.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            Series.Add(Serie.ToUpper)
        Next
        Dim ids As New List(Of String)
        For Each row As DataGridViewRow In dgSeries.Rows
            Dim Serie As String = CStr(row.Cells("clSerie").Value).Trim
            If CStr(row.Cells("clidProductoDetalle").Value) = "" Then
                row.Cells("clidProductoDetalle").Value = CStr(fnEjecutaINV("INSERT INTO ProductosDetalle (idProducto, Serie, ACTIVO, ExistenciaDetalle, FechaCapturaSerie) VALUES (@id, @Serie, 1, 1, GETDATE()); SELECT SCOPE_IDENTITY()", "@id", ld_idProducto, "@Serie", Serie))
            Else
                fnEjecutaINV("UPDATE ProductosDetalle SET Serie = @Serie WHERE idProductoDetalle = @idDet", "@Serie", Serie, "@idDet", row.Cells("clidProductoDetalle").Value)
            End If
            ids.Add(CStr(row.Cells("clidProductoDetalle").Value))
        Next
        Dim Lista As String = "(" & String.Join(",", ids) & ")"
        Dim f As frmCompras = fnFormaAbierta(Of frmCompras)()
        If f IsNot Nothing AndAlso ld_Indice < f.dgDetalle.Rows.Count Then f.dgDetalle.Rows(ld_Indice).Cells("clidProductoSeries").Value = Lista
        If ld_idCompraDetalle <> "" Then fnEjecutaINV("UPDATE ComprasDetalle SET idProductoSeries = @ids WHERE idCompraDetalle = @idDet", "@ids", Lista, "@idDet", ld_idCompraDetalle)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
