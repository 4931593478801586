' Dialog for choosing how many units of a product to take, shown with the product's name. On load
' it displays the shared vCantidadProductos value, which the plus button then uses as the upper
' limit. Accepting writes the typed text back to vCantidadProductos and closes the form; if that
' assignment throws, a message is shown and the form stays open.
Imports Telerik.WinControls.UI

Public Class frmCantidadProductos
    Dim ld_Producto As String
    Public Sub New(ByVal vProducto As String)

        MyBase.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' Kept until Load, which shows it in lblProducto.
        ld_Producto = vProducto

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub

    Private Sub frmCantidadPersonas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProducto.Text = ld_Producto
        txtCantidadProductos.Text = vCantidadProductos
        Me.txtCantidadProductos.Select()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Try
            vCantidadProductos = txtCantidadProductos.Text
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("Debe ser un número válido", DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub txtCantidadPersonas_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidadProductos.KeyPress
        SoloEnterosTextBox(sender, e)
    End Sub

    Private Sub btnMas_Click(sender As Object, e As EventArgs) Handles btnMas.Click
        Dim cantidad As Integer
        Integer.TryParse(txtCantidadProductos.Text, cantidad)
        ' Upper limit is vCantidadProductos, which changes only on accept. With 5 there, "4"
        ' becomes "5" and "5" stays; unparsable text counts as 0 and becomes "1".
        If cantidad < vCantidadProductos Then
            txtCantidadProductos.Text = cantidad + 1
        End If
    End Sub

    Private Sub btnMenos_Click(sender As Object, e As EventArgs) Handles btnMenos.Click
        Dim cantidad As Integer
        Integer.TryParse(txtCantidadProductos.Text, cantidad)
        ' Floor is 1: "1" stays, unparsable text (0) is left unchanged.
        If cantidad > 1 Then
            txtCantidadProductos.Text = cantidad - 1
        End If
    End Sub
End Class
