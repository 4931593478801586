Imports System.Data.SqlClient

Partial Class frmPrincipal

    ' Products menu items that had no handler: like rmenuClientesWEB_Click, they copy the active
    ' products, or their stock, to the web orders database for the web branch ProductosWEB.

    Private Sub rmenuExportarProductosWEB_Click(sender As Object, e As EventArgs) Handles rmenuExportarProductosWEB.Click
        fnTraerProductos(False)
    End Sub

    Private Sub rmenuActualizarExistenciasPedidosWEB_Click(sender As Object, e As EventArgs) Handles rmenuActualizarExistenciasPedidosWEB.Click
        fnTraerProductos(True)
    End Sub

    ''' <summary>
    ''' Adds the company's active products that the web branch lacks (soloExistencias False), or
    ''' sets the stock of the branch's products to the program's (True). IVA and IEPS go as
    ''' fractions, as frmPedidosCliente reads them back.
    ''' </summary>
    Private Sub fnTraerProductos(ByVal soloExistencias As Boolean)
        Try
            Dim idUsuarioWEB = fnDameidUsuarioPedidosWEB(ContaConfiguracion.ProductosWEB)
            If idUsuarioWEB = 0 Then
                datos.ShowErrorMessage("No esta registrado ningun usuario en el sistema de pedidos WEB", DatosEmpresa.Nombre)
                Return
            End If
            Dim productos As DataTable = fnConsultaINV("SELECT idProducto, Producto, ISNULL(Precio,0) AS Precio, ISNULL(Existencia,0) AS Existencia, ISNULL(AplicaIVA,0) * dbo.fnIvaVigente(idEmpresa) / 100 AS PorcientoIva, ISNULL(PorcientoIEPS,0) / 100 AS PorcientoIeps FROM Productos WHERE ISNULL(Estatus,'A') = 'A' AND idEmpresa = @idEmpresa", "@idEmpresa", DatosEmpresa.idEmpresa)
            Using conW As New SqlConnection(StringConeccionPedidosWEB)
                conW.Open()
                For Each p As DataRow In productos.Rows
                    Using com As New SqlCommand("SELECT COUNT(*) FROM Producto WHERE SucursalWEB = @SucursalWEB AND IdProducto = @IdProducto", conW)
                        com.Parameters.AddWithValue("@SucursalWEB", ContaConfiguracion.ProductosWEB)
                        com.Parameters.AddWithValue("@IdProducto", p("idProducto"))
                        Dim existe As Boolean = CInt(com.ExecuteScalar()) > 0
                        If soloExistencias Then
                            com.CommandText = "UPDATE Producto SET Existencia = @Existencia WHERE SucursalWEB = @SucursalWEB AND IdProducto = @IdProducto"
                        ElseIf Not existe Then
                            com.CommandText = "INSERT INTO Producto (SucursalWEB, UsuarioId, IdProducto, Nombre, Precio, Existencia, PorcientoIva, PorcientoIeps) VALUES (@SucursalWEB, @UsuarioId, @IdProducto, @Nombre, @Precio, @Existencia, @PorcientoIva, @PorcientoIeps)"
                            com.Parameters.AddWithValue("@UsuarioId", idUsuarioWEB)
                            com.Parameters.AddWithValue("@Nombre", p("Producto"))
                            com.Parameters.AddWithValue("@Precio", p("Precio"))
                            com.Parameters.AddWithValue("@PorcientoIva", p("PorcientoIva"))
                            com.Parameters.AddWithValue("@PorcientoIeps", p("PorcientoIeps"))
                        Else
                            Continue For
                        End If
                        com.Parameters.AddWithValue("@Existencia", p("Existencia"))
                        com.ExecuteNonQuery()
                    End Using
                Next
            End Using
            datos.ShowMessage(If(soloExistencias, "Existencias de pedidos WEB actualizadas", "Carga de productos completada"), DatosEmpresa.Nombre)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
