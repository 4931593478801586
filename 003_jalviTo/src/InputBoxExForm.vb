''' <summary>
''' An input dialog like InputBox, with an icon, colours, a font, a position and an optional
''' masked entry (for passwords). After ShowDialog, DefaultResponse holds what was typed when the
''' user accepted, and "" when the dialog was cancelled or closed.
''' </summary>
Public Class InputBoxExForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblPrompt As Label
    Friend WithEvents picIcono As PictureBox
    Friend WithEvents txtRespuesta As TextBox
    Friend WithEvents btnAceptar As Button
    Friend WithEvents btnCancelar As Button

    ''' <summary>
    ''' The text the dialog starts with, and after it closes the answer.
    ''' </summary>
    Public Property DefaultResponse As String

    ''' <param name="Prompt">The question shown above the entry.</param>
    ''' <param name="Enmascarado">True hides what is typed behind "*".</param>
    ''' <param name="Titulo">The window title.</param>
    ''' <param name="Respuesta">The text the entry starts with.</param>
    ''' <param name="Icono">The icon shown beside the question.</param>
    ''' <param name="ColorFondo">The dialog's background colour.</param>
    ''' <param name="ColorTexto">The colour of the question.</param>
    ''' <param name="Fuente">The font of the dialog.</param>
    ''' <param name="XPos">Left edge on the screen, in pixels.</param>
    ''' <param name="YPos">Top edge on the screen, in pixels.</param>
    Public Sub New(ByVal Prompt As String, ByVal Enmascarado As Boolean, ByVal Titulo As String, ByVal Respuesta As String,
                   ByVal Icono As MessageBoxIcon, ByVal ColorFondo As Color, ByVal ColorTexto As Color, ByVal Fuente As Font,
                   ByVal XPos As Integer, ByVal YPos As Integer)
        DefaultResponse = Respuesta

        Text = Titulo
        Font = Fuente
        BackColor = ColorFondo
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual
        Location = New Point(XPos, YPos)
        ClientSize = New Size(360, 130)

        picIcono = New PictureBox With {.Location = New Point(12, 12), .Size = New Size(32, 32), .SizeMode = PictureBoxSizeMode.CenterImage}
        Dim imagen As Icon = IconoDe(Icono)
        If imagen IsNot Nothing Then picIcono.Image = imagen.ToBitmap()

        lblPrompt = New Label With {.Text = Prompt, .ForeColor = ColorTexto, .Location = New Point(54, 12), .Size = New Size(294, 36)}
        txtRespuesta = New TextBox With {.Text = Respuesta, .Location = New Point(12, 56), .Size = New Size(336, 22)}
        If Enmascarado Then txtRespuesta.PasswordChar = "*"c

        btnAceptar = New Button With {.Text = "Aceptar", .DialogResult = DialogResult.OK, .Location = New Point(192, 92), .Size = New Size(75, 26)}
        btnCancelar = New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel, .Location = New Point(273, 92), .Size = New Size(75, 26)}
        AcceptButton = btnAceptar
        CancelButton = btnCancelar

        Controls.AddRange(New Control() {picIcono, lblPrompt, txtRespuesta, btnAceptar, btnCancelar})
    End Sub

    Private Shared Function IconoDe(ByVal Icono As MessageBoxIcon) As Icon
        Select Case Icono
            Case MessageBoxIcon.Information : Return SystemIcons.Information
            Case MessageBoxIcon.Warning : Return SystemIcons.Warning
            Case MessageBoxIcon.Error : Return SystemIcons.Error
            Case MessageBoxIcon.Question : Return SystemIcons.Question
        End Select
        Return Nothing
    End Function

    Private Sub InputBoxExForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        DefaultResponse = If(DialogResult = DialogResult.OK, txtRespuesta.Text, "")
    End Sub

End Class
