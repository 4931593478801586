''' <summary>Cuántas personas ocupan la mesa que se abre; deja la cantidad en vCantidadPersonas.</summary>
Public Class frmCantidadPersonas

    Public Sub New()
        MyBase.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmCantidadPersonas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProducto.Text = "Cantidad de personas"
        txtCantidadPersonas.Text = Math.Max(1, vCantidadPersonas)
        Me.txtCantidadPersonas.Select()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If Val(txtCantidadPersonas.Text) < 1 Then
            MessageBox.Show("Debe ser un número válido", DatosEmpresa.Nombre)
            Exit Sub
        End If
        vCantidadPersonas = CInt(Val(txtCantidadPersonas.Text))
        Me.Close()
    End Sub

    Private Sub txtCantidadPersonas_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidadPersonas.KeyPress
        SoloEnterosTextBox(sender, e)
    End Sub

    Private Sub btnMas_Click(sender As Object, e As EventArgs) Handles btnMas.Click
        txtCantidadPersonas.Text = CInt(Val(txtCantidadPersonas.Text)) + 1
    End Sub

    Private Sub btnMenos_Click(sender As Object, e As EventArgs) Handles btnMenos.Click
        If CInt(Val(txtCantidadPersonas.Text)) > 1 Then
            txtCantidadPersonas.Text = CInt(Val(txtCantidadPersonas.Text)) - 1
        End If
    End Sub
End Class
