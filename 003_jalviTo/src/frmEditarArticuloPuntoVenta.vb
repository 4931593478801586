Imports System.Data.SqlClient

''' <summary>
''' Cambia la cantidad y el precio (con impuestos) de un renglón de la venta. El precio sólo se
''' cambia con el permiso del usuario; Aceptar deja nuevaCantidad, NuevoPrecio y EditarArticulo.
''' </summary>
Public Class frmEditarArticuloPuntoVenta
    Private vFormPadre As frmPuntodeVenta
    Private vCantidad As Double
    Private vPrecio As Double
    Private vidProducto As Integer

    Public Sub New(ByVal Cantidad As Double, ByVal Precio As Double, ByVal FormPadre As frmPuntodeVenta, ByVal idProducto As Integer)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vCantidad = Cantidad
        vPrecio = Precio
        vFormPadre = FormPadre
        vidProducto = idProducto
        InitializeComponent()
    End Sub

    Private Sub frmEditarArticuloPuntoVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        vFormPadre.EditarArticulo = False
        lblProducto.Text = vFormPadre.lblNombreProducto.Text
        txtCantidad.Text = vCantidad.ToString
        txtPrecio.Text = Format(vPrecio, "0.00")
        txtPrecio.Enabled = DatosUsuario.PtoVentaPrecio = "1" Or vFormPadre.vAutorizadoPuntoVenta
        ActiveControl = txtCantidad
        txtCantidad.SelectAll()
    End Sub

    Private Sub txtCantidad_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress, txtPrecio.KeyPress
        NumConFracPositivos(CType(sender, TextBox), e)
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If Val(txtCantidad.Text) <= 0 Then
            ClassDatos.datos.ShowErrorMessage("La cantidad no puede ser ceros", DatosEmpresa.Nombre)
            txtCantidad.Focus()
            Exit Sub
        End If
        nuevaCantidad = CDec(Val(txtCantidad.Text))
        NuevoPrecio = CDec(Val(txtPrecio.Text))
        vFormPadre.EditarArticulo = True
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        vFormPadre.EditarArticulo = False
        Me.Close()
    End Sub
End Class
