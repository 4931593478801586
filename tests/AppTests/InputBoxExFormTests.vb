Imports jalviTo
Imports Xunit

''' <summary>
''' The input dialog that frmConfigurarMail, frmUsuarioMail, frmPrincipal and
''' frmDatosGeneralesEmpresa open, driven as a user would.
''' </summary>
Public Class InputBoxExFormTests

    <Fact>
    Public Sub ReturnsWhatWasTyped()
        Dim dialogo As New InputBoxExForm("Teclee email valido.", False, "Correo prueba", "", MessageBoxIcon.Information, Color.AliceBlue, Color.Red, SystemFonts.DefaultFont, 390, 390)
        Responder(dialogo, "ventas@empresa.mx", dialogo.AcceptButton)

        Assert.Equal("ventas@empresa.mx", dialogo.DefaultResponse)
        dialogo.Dispose()
    End Sub

    <Fact>
    Public Sub MaskedEntryHidesTheTextAndCancelReturnsNothingTyped()
        Dim dialogo As New InputBoxExForm("Mostrar Usuarios", True, "Usuarios", "", MessageBoxIcon.Warning, Color.AliceBlue, Color.Red, SystemFonts.DefaultFont, 390, 390)
        Dim entrada As TextBox = dialogo.Controls.OfType(Of TextBox)().Single()
        Assert.Equal("*"c, entrada.PasswordChar)
        Responder(dialogo, "clave", dialogo.CancelButton)

        Assert.Equal("", dialogo.DefaultResponse)
        dialogo.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the dialog modally, types the text into its entry and clicks the button.
    ''' </summary>
    Private Shared Sub Responder(ByVal dialogo As Form, ByVal texto As String, ByVal boton As IButtonControl)
        AddHandler dialogo.Shown, Sub()
                                      dialogo.Controls.OfType(Of TextBox)().Single().Text = texto
                                      boton.PerformClick()
                                  End Sub
        dialogo.ShowDialog()
    End Sub

End Class
