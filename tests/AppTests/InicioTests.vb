Imports Xunit

''' <summary>The start: the sign-in through frmLogin loads the session of the chosen company.</summary>
<Collection("Programa")>
Public Class InicioTests

    Public Sub New(ByVal programa As Programa)
    End Sub

    <Fact>
    Public Sub ElPrimerUsuarioEntraYCargaLaEmpresa()
        Programa.IniciarSesion("a", "a")
        Assert.True(jalviTo.Logged)
        Assert.True(jalviTo.idUsuario > 0)
        Assert.Equal(1, CInt(jalviTo.DatosEmpresa.idEmpresa))
        Assert.False(String.IsNullOrEmpty(jalviTo.DatosEmpresa.RFC))
    End Sub

    <Fact>
    Public Sub UnaContrasenaEquivocadaSeRechaza()
        Dim mensajes As New List(Of String)
        Try
            Using login As New jalviTo.frmLogin
                login.Show()
                Application.DoEvents()
                login.UsernameTextBox.Text = "a"
                login.PasswordTextBox.Text = "otra"
                login.cbEmpresa.SelectedIndex = 1
                mensajes = Dialogos.Cerrando(Sub() login.btnEnviar.PerformClick())
            End Using
            Assert.False(jalviTo.Logged)
            Assert.Contains(mensajes, Function(m) m.StartsWith("Acceso denegado"))
        Finally
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

End Class
