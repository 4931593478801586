Imports ClassDatos.datos

''' <summary>
''' Search of the company's purchase orders (Pedidos) by number or supplier. The order picked is
''' loaded, header and lines, into the purchase order form, where it can be changed, printed or
''' mailed.
''' </summary>
Public Class frmBuscarOrdenCompra
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmBuscarOrdenCompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub txtBuscar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBuscar.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Try
            Dim Buscar As String = txtBuscar.Text.Trim
            dgPedidos.DataSource = fnConsultaINV("SELECT idPedido, NumeroPedido, Fecha, FechaPromesa, NombreProveedor, Total, idCompra FROM Pedidos " &
                "WHERE idEmpresa = @idEmpresa AND (@Buscar = '' OR NombreProveedor LIKE @Like OR CONVERT(varchar(20), NumeroPedido) = @Buscar) ORDER BY NumeroPedido DESC",
                "@idEmpresa", DatosEmpresa.idEmpresa, "@Buscar", Buscar, "@Like", "%" & Buscar & "%")
            dgPedidos.Columns("idPedido").Visible = False
            dgPedidos.Columns("Total").DefaultCellStyle.Format = "c"
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click, dgPedidos.CellDoubleClick
        If dgPedidos.CurrentRow Is Nothing Then
            ShowErrorMessage("Debe seleccionar una orden de compra.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        CargarPedido(CInt(dgPedidos.CurrentRow.Cells("idPedido").Value))
        Me.Close()
    End Sub

    ''' <summary>Fills the purchase order form with the order and its lines, in the grid's column order.</summary>
    Private Sub CargarPedido(ByVal idPedido As Integer)
        Dim t As DataTable = fnConsultaINV("SELECT P.*, PR.RFC FROM Pedidos P LEFT JOIN Proveedor PR ON PR.idProveedor = P.idProveedor WHERE P.idPedido = @id", "@id", idPedido)
        If t.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = t.Rows(0)
        Dim Texto = Function(c As String) If(IsDBNull(r(c)), "", CStr(r(c)))
        Dim f As frmOrdenCompra = frmOrdenCompra
        f.LimpiaTodo()
        f.txtidPedido.Text = CStr(idPedido)
        f.txtNumeroPedido.Text = Texto("NumeroPedido")
        If Not IsDBNull(r("Fecha")) Then f.txtFecha.Text = Format(CDate(r("Fecha")), "dd/MM/yyyy")
        If Not IsDBNull(r("FechaPromesa")) Then f.txtFechaPromesa.Text = Format(CDate(r("FechaPromesa")), "dd/MM/yyyy")
        f.arrDatosProveedor = f.fnDatosProveedor(CInt(Val(Texto("idProveedor"))))
        f.txtCodigoProveedor.Text = Texto("RFC")
        f.txtNombreProveedor.Text = Texto("NombreProveedor")
        f.txtObservaciones.Text = Texto("Observaciones")
        f.txtDescuento.Text = CStr(Val(Texto("PorcentajeDescuento")))
        f.cbAlmacen.SelectedValue = CInt(Val(Texto("idAlmacen")))
        f.txtRutaPDF.Text = Texto("RutaPDF")
        For Each d As DataRow In fnConsultaINV("SELECT PD.idProducto, PD.Descripcion, PD.Cantidad, PD.Precio, ISNULL(PD.IvaDetalle,0) AS IvaDetalle, ISNULL(PD.Descuento,0) AS Descuento, ISNULL(PD.IEPSDetalle,0) AS IEPSDetalle, ISNULL(UM.UnidadMedida,'') AS UnidadMedida " &
                "FROM PedidosDetalle PD LEFT JOIN Productos P ON P.idProducto = PD.idProducto LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE PD.idPedido = @id ORDER BY PD.idPedidoDetalle", "@id", idPedido).Rows
            ' The line net amount is rebuilt from quantity, price and discount; the total adds the taxes.
            Dim SubTotal As Double = Math.Round(CDbl(d("Cantidad")) * CDbl(d("Precio")) - CDbl(d("Descuento")), 2)
            Dim Total As Double = Math.Round(SubTotal + CDbl(d("IvaDetalle")) + CDbl(d("IEPSDetalle")), 2)
            Dim Porcentaje As Double = If(CDbl(d("Cantidad")) * CDbl(d("Precio")) = 0, 0, CDbl(d("Descuento")) / (CDbl(d("Cantidad")) * CDbl(d("Precio"))))
            f.dgDetalle.Rows.Add(d("idProducto"), d("Descripcion"), d("Cantidad"), d("Precio"), d("IvaDetalle"), SubTotal, Total, d("UnidadMedida"), Porcentaje, d("Descuento"), d("IEPSDetalle"))
        Next
        f.ActualizaTotal()
        f.btnImprimir.Enabled = True
    End Sub
End Class
