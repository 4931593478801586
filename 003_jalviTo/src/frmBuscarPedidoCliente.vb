Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' Search of the company's customer orders by number or customer. The order picked is loaded,
''' header and lines, into the customer order form, where it can be changed, printed or mailed.
''' </summary>
Public Class frmBuscarPedidoCliente

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmBuscarPedidoCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnBuscar.PerformClick()
    End Sub

    Private Sub txtBuscar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBuscar.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Try
            Dim t As New DataTable
            Using cnn As New SqlConnection(StringConection)
                Using da As New SqlDataAdapter("SELECT P.idPedidoCliente, P.NumeroPedidoCliente, P.Fecha, P.NombreCliente, " &
                        "ISNULL(P.SubTotalAntesDescuento,0) - ISNULL(P.ImporteDescuento,0) + ISNULL(P.ImporteIVA,0) + ISNULL(P.ImporteIEPS,0) AS Total, " &
                        "CASE WHEN ISNULL(P.Estatus,'A') = 'C' THEN 'CANCELADO' WHEN ISNULL(P.idFactura,0) <> 0 THEN 'FACTURADO' ELSE 'ACTIVO' END AS Estatus FROM PedidosCliente P " &
                        "WHERE P.idEmpresa = @idEmpresa AND (@Buscar = '' OR P.NombreCliente LIKE @Like OR CONVERT(varchar(20), P.NumeroPedidoCliente) = @Buscar) " &
                        "ORDER BY P.NumeroPedidoCliente DESC", cnn)
                    da.SelectCommand.Parameters.AddWithValue("@idEmpresa", Val(DatosEmpresa.idEmpresa))
                    da.SelectCommand.Parameters.AddWithValue("@Buscar", txtBuscar.Text.Trim)
                    da.SelectCommand.Parameters.AddWithValue("@Like", "%" & txtBuscar.Text.Trim & "%")
                    da.Fill(t)
                End Using
            End Using
            dgPedidos.DataSource = t
            dgPedidos.Columns("idPedidoCliente").Visible = False
            dgPedidos.Columns("Total").DefaultCellStyle.Format = "c"
            dgPedidos.Columns("NombreCliente").Width = 300
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click, dgPedidos.CellDoubleClick
        If dgPedidos.CurrentRow Is Nothing Then
            datos.ShowErrorMessage("Debe seleccionar un pedido.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        CargarPedido(CInt(dgPedidos.CurrentRow.Cells("idPedidoCliente").Value))
        Me.Close()
    End Sub

    ''' <summary>Fills the order form with the order's header, its customer and its lines; a cancelled or invoiced order cannot be saved again.</summary>
    Private Sub CargarPedido(ByVal idPedido As Integer)
        Dim t As New DataTable
        Using cnn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT P.*, ISNULL(C.RFC,'') AS RFC FROM PedidosCliente P LEFT JOIN Cliente C ON C.idCliente = P.idCliente WHERE P.idPedidoCliente = @id", cnn)
                da.SelectCommand.Parameters.AddWithValue("@id", idPedido)
                da.Fill(t)
            End Using
        End Using
        If t.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = t.Rows(0)
        Dim Texto = Function(c As String) If(IsDBNull(r(c)), "", CStr(r(c)))
        Dim f As frmPedidosCliente = frmPedidosCliente
        f.LimpiaTodo()
        f.txtidPedidoCliente.Text = CStr(idPedido)
        f.txtNumeroPedidoCliente.Text = Texto("NumeroPedidoCliente")
        If Not IsDBNull(r("Fecha")) Then f.txtFecha.Text = Format(CDate(r("Fecha")), "dd/MM/yyyy")
        f.txtCodigoCliente.Text = Texto("RFC")
        f.arrDatosCliente(0) = Texto("idCliente")
        f.dgClientes.Visible = False
        f.txtNombreCliente.Text = Texto("NombreCliente")
        f.txtDescuento.Text = CStr(Val(Texto("PorcentajeDescuento")))
        f.txtObservaciones.Text = Texto("Observaciones")
        f.txtRutaPDF.Text = Texto("RutaPDF")
        f.cbComisionista.SelectedValue = CInt(Val(Texto("idVendedor")))
        f.BuscarDetallesPedidoCliente(idPedido)
        f.btnImprimir.Enabled = True
        If Texto("Estatus") = "C" Then
            f.lblEstatus.Text = "Cancelado"
            f.lblEstatus.ForeColor = Color.Red
            f.btnGuardar.Enabled = False
        ElseIf Val(Texto("idFactura")) <> 0 Then
            f.lblEstatus.Text = "Facturado"
            f.btnGuardar.Enabled = False
        End If
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
