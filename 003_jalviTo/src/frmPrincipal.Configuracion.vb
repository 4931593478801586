Partial Class frmPrincipal

    ' Configuración > Inicializar sistema: empties the company's data after its own confirmation,
    ' then the program ends (DesdeInicializar keeps rMenuSalir from asking again).

    Private Sub RadMenuItem6_Click(sender As Object, e As EventArgs) Handles RadMenuItem6.Click
        Using frmInicializar As New frmInicializarSistema(DatosEmpresa.idEmpresa)
            frmInicializar.StartPosition = FormStartPosition.CenterScreen
            frmInicializar.ShowDialog()
        End Using
    End Sub

End Class
