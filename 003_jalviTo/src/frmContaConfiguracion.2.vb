Imports System.Data.SqlClient

Partial Public Class frmContaConfiguracion

    ''' <summary>
    ''' The company's latest purchase (Compras), which the purchase formats are previewed with; 0
    ''' when it has none.
    ''' </summary>
    Private Function fnDameUltimoidCompra() As Integer
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT ISNULL(MAX(idCompra), 0) FROM Compras WHERE idEmpresa = @idEmpresa", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", CInt(Val(DatosEmpresa.idEmpresa)))
                cn.Open()
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

End Class
