''' <summary>
''' Edita cantidad y precio de un renglón del comprobante. La ventana que lo abrió recibe
''' EditarArticulo, nuevaCantidad y nuevoPrecio.
''' </summary>
Public Class frmEditarArticulo33
    Private vFormaPadre As Object

    Public Sub New(ByVal Cantidad As Object, ByVal Precio As Object)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        txtCantidad.Text = CStr(Cantidad)
        txtPrecio.Text = CStr(Precio)
        vFormaPadre = fnFormaQueAbre(Me, "EditarArticulo")
        If vFormaPadre IsNot Nothing Then vFormaPadre.EditarArticulo = False
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If Not IsNumeric(txtCantidad.Text) OrElse CDbl(txtCantidad.Text) = 0 Then
            ShowErrorMessage("La cantidad no puede ser ceros", DatosEmpresa.Nombre)
            txtCantidad.Focus()
            Exit Sub
        End If
        If Not IsNumeric(txtPrecio.Text) OrElse CDbl(txtPrecio.Text) < 0 Then
            ShowErrorMessage("Capture un precio válido", DatosEmpresa.Nombre)
            txtPrecio.Focus()
            Exit Sub
        End If
        If vFormaPadre IsNot Nothing Then
            vFormaPadre.nuevaCantidad = CDbl(txtCantidad.Text)
            vFormaPadre.nuevoPrecio = CDbl(txtPrecio.Text)
            vFormaPadre.EditarArticulo = True
        End If
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub txtCantidad_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress, txtPrecio.KeyPress
        NumConFracTextBox(sender, e)
    End Sub
End Class
