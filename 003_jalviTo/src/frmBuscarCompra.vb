Imports System.Data.SqlClient
Imports ClassDatos.datos

''' <summary>
''' Search of the company's purchases (Compras) by folio, supplier name or RFC. The purchase
''' picked is loaded, header and lines, into the frmCompras that opened the dialog.
''' </summary>
Public Class frmBuscarCompra
    Inherits Telerik.WinControls.UI.ShapedForm

    Private ld_Compras As frmCompras

    Public Sub New(ByVal frm As frmCompras)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ld_Compras = frm
    End Sub

    Private Sub frmBuscarCompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
            dgCompras.DataSource = fnConsultaINV("SELECT C.idCompra, C.FolioCompra, C.folio AS Folio, C.Fecha, P.RFC, P.Nombre, TD.TipoDocumento, C.Total, ISNULL(C.Estatus,'A') AS Estatus " &
                "FROM Compras C LEFT JOIN Proveedor P ON P.idProveedor = C.idProveedor LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = C.idTipoDocumento " &
                "WHERE C.idEmpresa = @idEmpresa AND (@Buscar = '' OR C.folio LIKE @Like OR P.Nombre LIKE @Like OR P.RFC LIKE @Like) ORDER BY C.idCompra DESC",
                "@idEmpresa", DatosEmpresa.idEmpresa, "@Buscar", Buscar, "@Like", "%" & Buscar & "%")
            dgCompras.Columns("idCompra").Visible = False
            dgCompras.Columns("Total").DefaultCellStyle.Format = "c"
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click, dgCompras.CellDoubleClick
        If dgCompras.CurrentRow Is Nothing Then
            ShowErrorMessage("Debe seleccionar una compra.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        CargarCompra(CInt(dgCompras.CurrentRow.Cells("idCompra").Value))
        Me.Close()
    End Sub

    ''' <summary>Shows a saved purchase in the purchase form; a cancelled one can no longer be cancelled.</summary>
    Private Sub CargarCompra(ByVal idCompra As Integer)
        Dim t As DataTable = fnConsultaINV("SELECT C.*, P.RFC, P.Nombre, dbo.fnComprasTotalPagado(C.idCompra) AS Pagado FROM Compras C LEFT JOIN Proveedor P ON P.idProveedor = C.idProveedor WHERE C.idCompra = @id", "@id", idCompra)
        If t.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = t.Rows(0)
        Dim Texto = Function(c As String) If(IsDBNull(r(c)), "", CStr(r(c)))
        Dim f As frmCompras = ld_Compras
        f.LimpiaTodo()
        f.arrDatosProveedor = f.fnDatosProveedorXID(Texto("idProveedor"))
        f.txtidCompra.Text = CStr(idCompra)
        f.txtFolioCompra.Text = Texto("FolioCompra")
        If Not IsDBNull(r("Fecha")) Then f.dtpFecha.Value = CDate(r("Fecha"))
        f.cbTipoDocumento.SelectedValue = CInt(Val(Texto("idTipoDocumento")))
        f.cbAlmacen.SelectedValue = CInt(Val(Texto("idAlmacen")))
        f.cbTipoGasto.SelectedValue = CInt(Val(Texto("idTipoGasto")))
        f.cbCondicionesPago.SelectedValue = CInt(Val(Texto("idCondicionesPago")))
        If Texto("idMoneda") <> "" Then f.cbMoneda.SelectedValue = CInt(Texto("idMoneda"))
        f.cbFormaPago.SelectedValue = Texto("FormaPago")
        f.cbMetodoPago.SelectedValue = Texto("MetodoPago")
        f.txtFolio.Text = Texto("folio")
        f.txtCodigoProveedor.Text = Texto("RFC")
        f.lblNombreProveedor.Text = Texto("Nombre")
        f.txtObservaciones.Text = Texto("Observaciones")
        f.txtRutaXML.Text = Texto("RutaXML")
        f.txtRutaPDF.Text = Texto("RutaPDF")
        f.BuscarDetalles(idCompra)
        f.txtDescuentoComercial.Text = Format(Val(Texto("Descuento")), "0.00")
        f.txtSubTotal.Text = Format(Val(Texto("SubTotal")), "0.00")
        f.txtTotalIVA.Text = Format(Val(Texto("IVA")), "0.00")
        f.txtTotalIEPS.Text = Format(Val(Texto("IEPS")), "0.00")
        f.txtTotal.Text = Format(Val(Texto("Total")), "0.00")
        f.lblSaldo.Text = Format(Val(Texto("Total")) - Val(Texto("Pagado")), "c")
        If Texto("Estatus") = "C" Then
            f.lblEstatus.Text = "Cancelada"
            f.lblEstatus.BackColor = Color.Red
            f.btnEliminar.Enabled = False
        End If
        f.btnImprimir.Enabled = True
        f.btnEtiquetas.Enabled = True
        f.btnPagos.Enabled = Texto("Estatus") <> "C"
    End Sub
End Class
