Imports ClassDatos

''' <summary>
''' Elige un pedido de cliente sin facturar y pasa sus renglones y su cliente a la venta; la
''' venta lo marca como facturado al guardarse (vidPedido, vidPedidosFacturar).
''' </summary>
Public Class frmConvertirPedidoClienteEnTicket
    Private vFormPadre As frmPuntodeVenta

    Public Sub New(ByVal FormPadre As frmPuntodeVenta)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vFormPadre = FormPadre
        InitializeComponent()
    End Sub

    Private Sub frmConvertirPedidoClienteEnTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Buscar()
    End Sub

    Private Sub txtBuscar_TextChanged(sender As Object, e As EventArgs) Handles txtBuscar.TextChanged
        Buscar()
    End Sub

    Private Sub Buscar()
        Dim vSql As String = "SELECT P.idPedidoCliente, P.NumeroPedidoCliente as Pedido, P.Fecha, P.idCliente, C.Nombre as Cliente, " &
            "isnull(P.SubTotalAntesDescuento,0) - isnull(P.ImporteDescuento,0) + isnull(P.ImporteIVA,0) + isnull(P.ImporteIEPS,0) as Total " &
            "FROM PedidosCliente P Left Join Cliente C On C.idCliente = P.idCliente WHERE P.idEmpresa = @idEmpresa and isnull(P.idFactura,0) = 0 and isnull(P.Estatus,'A') = 'A' and " & fnDameFiltroBusquedaNombreCliente(txtBuscar.Text) & " ORDER BY P.Fecha desc"
        dgDocumentos.DataSource = fnConsultaINV(vSql, "@idEmpresa", DatosEmpresa.idEmpresa)
        dgDocumentos.Columns("idPedidoCliente").Visible = False
        dgDocumentos.Columns("idCliente").Visible = False
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If dgDocumentos.CurrentRow Is Nothing Then
            datos.ShowErrorMessage("Seleccione el pedido.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim vidPedido As Integer = dgDocumentos.CurrentRow.Cells("idPedidoCliente").Value
        vFormPadre.arrDatosCliente = vFormPadre.fnDatosCliente(dgDocumentos.CurrentRow.Cells("idCliente").Value.ToString)
        vFormPadre.txtCodigoCliente.Text = vFormPadre.arrDatosCliente(4)
        vFormPadre.dgClientes.Visible = False
        vFormPadre.BuscarDetallesPedidoCliente(vidPedido)
        vFormPadre.vidPedido = vidPedido.ToString
        vFormPadre.vidPedidosFacturar = "(" & vidPedido & ",)"
        vFormPadre.ActualizaTotal()
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
