Imports System.Data.SqlClient

''' <summary>
''' Un administrador (usuario activo de tipo 1) autoriza en la venta el cambio de precio y el
''' descuento; el resultado queda en vAutorizadoPuntoVenta de la venta.
''' </summary>
Public Class frmAutorizacionPuntoVenta
    Private vFormPadre As frmPuntodeVenta

    Public Sub New(ByVal FormPadre As frmPuntodeVenta)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vFormPadre = FormPadre
        InitializeComponent()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        vFormPadre.vAutorizadoPuntoVenta = fnUsuarioCorrecto(UsernameTextBox.Text, PasswordTextBox.Text)
        If Not vFormPadre.vAutorizadoPuntoVenta Then ClassDatos.datos.ShowErrorMessage("Usuario o contraseña no autorizados.", DatosEmpresa.Nombre)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        vFormPadre.vAutorizadoPuntoVenta = False
        Me.Close()
    End Sub

    Private Function fnUsuarioCorrecto(ByVal usu As String, ByVal pass As String) As Boolean
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("select count(0) from Usuarios WHERE Usuario = @Usuario AND Password = @Pass AND Estatus = 'A' And idTipoUsuario = 1", cnn)
                cmd.Parameters.AddWithValue("@Usuario", usu)
                cmd.Parameters.AddWithValue("@Pass", pass)
                cnn.Open()
                Return CInt(cmd.ExecuteScalar) > 0
            End Using
        End Using
    End Function

    Private Sub frmAutorizacionPuntoVenta_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ActiveControl = UsernameTextBox
    End Sub
End Class
