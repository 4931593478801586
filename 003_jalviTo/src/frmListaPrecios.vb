Imports System.Data.SqlClient

''' <summary>
''' Los 20 precios del producto; el elegido (doble clic o Aceptar) pasa al precio de la captura
''' de la ventana que lo abrió. La lista del cliente aparece seleccionada.
''' </summary>
Public Class frmListaPrecios
    Private vidProducto As String
    Private vListaCliente As Integer

    Public Sub New(ByVal idProducto As Object, ByVal ListaCliente As Integer)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidProducto = CStr(idProducto)
        vListaCliente = ListaCliente
    End Sub

    Private Sub frmListaPrecios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim vColumnas As New List(Of String) From {"isnull(Precio,0)", "isnull(PrecioMayorista,0)"}
        For k As Integer = 3 To 20
            vColumnas.Add("isnull(Precio" & k & ",0)")
        Next
        Dim dt As New DataTable
        dt.Columns.Add("Lista", GetType(Integer))
        dt.Columns.Add("Nombre", GetType(String))
        dt.Columns.Add("Precio", GetType(Double))
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT Producto, " & String.Join(",", vColumnas) & " FROM Productos WHERE idProducto = @idProducto", cn)
                cmd.Parameters.AddWithValue("@idProducto", Val(vidProducto))
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        lblProducto.Text = CStr(dr("Producto"))
                        For k As Integer = 0 To 19
                            dt.Rows.Add(k, If(k = 0, "Precio", If(k = 1, "Mayorista", "Precio " & (k + 1))), CDbl(dr(k + 1)))
                        Next
                    End If
                End Using
            End Using
        End Using
        dgPrecios.DataSource = dt
        dgPrecios.Columns("Lista").Visible = False
        dgPrecios.Columns("Precio").DefaultCellStyle.Format = "c"
        If vListaCliente >= 0 And vListaCliente < dgPrecios.Rows.Count Then dgPrecios.CurrentCell = dgPrecios.Rows(vListaCliente).Cells("Nombre")
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If dgPrecios.CurrentRow Is Nothing Then Exit Sub
        Dim vFormaPadre As Object = fnFormaQueAbre(Me, "txtPrecio")
        If vFormaPadre IsNot Nothing Then
            CType(fnValorMiembro(vFormaPadre, "txtPrecio"), Control).Text = CStr(dgPrecios.CurrentRow.Cells("Precio").Value)
        End If
        Me.Close()
    End Sub

    Private Sub dgPrecios_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgPrecios.CellDoubleClick
        If e.RowIndex >= 0 Then btnAceptar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
