Imports System.Data.SqlClient

''' <summary>Verificador de precios: el código (o código de barras) muestra el producto, su precio con impuestos y su existencia.</summary>
Public Class frmVerificadorPrecios

    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            Verificar()
            txtIdentificador.SelectAll()
        End If
    End Sub

    Private Sub Verificar()
        lblProducto.Text = "Producto no encontrado"
        lblPrecio.Text = ""
        lblExistencia.Text = ""
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Select top 1 Producto, isnull(Precio,0) as Precio, isnull(PrecioConIVA, isnull(Precio,0) * (1 + CASE WHEN AplicaIVA > 0 THEN dbo.fnIvaVigente(idEmpresa) / 100 ELSE 0 END)) as PrecioConIVA, isnull(Existencia,0) as Existencia " &
                    "from Productos where idEmpresa = @idEmpresa and isnull(Estatus,'A') = 'A' and (Identificador = @Codigo or CodigoDeBarras = @Codigo)", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                cmd.Parameters.AddWithValue("@Codigo", txtIdentificador.Text.Trim)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        lblProducto.Text = dr("Producto").ToString
                        lblPrecio.Text = Format(CDbl(dr("PrecioConIVA")), "c")
                        lblExistencia.Text = "Existencia: " & Format(CDbl(dr("Existencia")), "#,##0.##")
                    End If
                End Using
            End Using
        End Using
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
