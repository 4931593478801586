Imports System.Data.SqlClient

''' <summary>Consulta de una factura: su encabezado y los renglones de su detalle.</summary>
Public Class frmBuscarFacturaDetalle33
    Private vidFactura As Integer

    Public Sub New(ByVal idFactura As Integer)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFactura = idFactura
    End Sub

    Private Sub frmBuscarFacturaDetalle33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As New SqlCommand("SELECT isnull(TD.TipoDocumento,'') as TipoDocumento, isnull(F.Serie,'') as Serie, F.Folio, F.Fecha, isnull(C.Nombre,'') as Cliente, isnull(F.UUID,'') as UUID, isnull(F.Total,0) as Total, isnull(F.Estatus,'A') as Estatus FROM Facturas F LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento LEFT JOIN Cliente C ON C.idCliente = F.idCliente WHERE F.idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@idFactura", vidFactura)
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        lblDocumento.Text = dr("TipoDocumento") & " " & dr("Serie") & CStr(dr("Folio")) & "   " & Format(dr("Fecha"), "dd/MM/yyyy") & If(dr("Estatus") = "C", "   CANCELADA", "")
                        lblCliente.Text = dr("Cliente")
                        lblUUID.Text = dr("UUID")
                        lblTotal.Text = "Total: " & Format(CDbl(dr("Total")), "c")
                    End If
                End Using
            End Using
            Dim dt As New DataTable
            Using da As New SqlDataAdapter("SELECT isnull(FD.IdentificadorProducto, P.Identificador) as Identificador, isnull(FD.DescripcionProducto, P.Producto) as Producto, FD.Cantidad, FD.PrecioInicial as Precio, isnull(FD.DescuentoDetalle,0) as Descuento, isnull(FD.ImporteIVA,0) as IVA, isnull(FD.TotalDetalle,0) as Total FROM FacturasDetalle FD LEFT JOIN Productos P ON P.idProducto = FD.idProducto WHERE FD.idFactura = @idFactura ORDER BY FD.idFacturaDetalle", cn)
                da.SelectCommand.Parameters.AddWithValue("@idFactura", vidFactura)
                da.Fill(dt)
            End Using
            dgDetalle.DataSource = dt
            For Each vColumna As String In {"Precio", "Descuento", "IVA", "Total"}
                dgDetalle.Columns(vColumna).DefaultCellStyle.Format = "c"
            Next
        End Using
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
