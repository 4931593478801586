Imports ClassDatos.datos

''' <summary>
''' Search of the company's purchase orders (Pedidos) for the transport order form: the order
''' picked is shown there, header and lines with their mileage.
''' </summary>
Public Class frmBuscarTransporteOrdenCompra
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmBuscarTransporteOrdenCompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Try
            Dim Buscar As String = txtBuscar.Text.Trim
            dgPedidos.DataSource = fnConsultaINV("SELECT idPedido, NumeroPedido, Fecha, FechaPromesa, NombreProveedor, Total FROM Pedidos " &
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
        Dim id As Integer = CInt(dgPedidos.CurrentRow.Cells("idPedido").Value)
        Dim t As DataTable = fnConsultaINV("SELECT P.*, PR.RFC FROM Pedidos P LEFT JOIN Proveedor PR ON PR.idProveedor = P.idProveedor WHERE P.idPedido = @id", "@id", id)
        If t.Rows.Count > 0 Then
            Dim r As DataRow = t.Rows(0)
            Dim Texto = Function(c As String) If(IsDBNull(r(c)), "", CStr(r(c)))
            Dim f As frmTransporteOrdenCompra = frmTransporteOrdenCompra
            f.LimpiaTodo()
            f.Buscando = True
            f.txtidPedido.Text = CStr(id)
            f.txtNumeroPedido.Text = Texto("NumeroPedido")
            If Not IsDBNull(r("Fecha")) Then f.txtFecha.Text = Format(CDate(r("Fecha")), "dd/MM/yyyy")
            If Not IsDBNull(r("FechaPromesa")) Then f.txtFechaPromesa.Text = Format(CDate(r("FechaPromesa")), "dd/MM/yyyy")
            f.txtCodigoProveedor.Text = Texto("RFC")
            f.AsignarProveedor(Texto("idProveedor"))
            f.txtNombreProveedor.Text = Texto("NombreProveedor")
            f.txtObservaciones.Text = Texto("Observaciones")
            f.txtDescuento.Text = CStr(Val(Texto("PorcentajeDescuento")))
            f.cbAlmacen.SelectedValue = CInt(Val(Texto("idAlmacen")))
            f.txtRutaPDF.Text = Texto("RutaPDF")
            f.BuscarDetalleOrdenCompra(id)
            f.Buscando = False
            f.btnImprimir.Enabled = True
            f.btnViajes.Enabled = True
        End If
        Me.Close()
    End Sub
End Class
