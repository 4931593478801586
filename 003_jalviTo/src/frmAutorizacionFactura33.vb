Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Public Class frmAutorizacionFactura33

    Public Sub New()

        ' The shape and border are set before InitializeComponent, so the rounded frame with a
        ' corner radius of 12 is in place before the designer-generated controls are added.
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEnviar.Click
        ' The result goes to frmFactura33.vAutorizadoFactura33. The form closes whatever the
        ' outcome, so wrong credentials simply leave False there.
        frmFactura33.vAutorizadoFactura33 = fnUsuarioCorrecto(UsernameTextBox.Text, PasswordTextBox.Text)
        Me.Close()
    End Sub
    Private Function fnUsuarioCorrecto(ByVal usu As String, ByVal pass As String) As Boolean
        fnUsuarioCorrecto = False
        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using cmd = cnn.CreateCommand

                Dim depto As String = ""
                cmd.Connection = cnn
                Try
                    ' Counts active users of type 1 that match both values. The count converts to
                    ' Boolean, so 0 gives False and any match, such as 1 or 2, gives True.
                    cmd.CommandText = "select count(0) from Usuarios WHERE   Usuario = @Usuario AND Password = @Pass AND Estatus = 'A' And idTipoUsuario = 1 "
                    cmd.Parameters.AddWithValue("@Usuario", usu)
                    cmd.Parameters.AddWithValue("@Pass", pass)
                    fnUsuarioCorrecto = cmd.ExecuteScalar
                Catch ex As Exception
                    ' On any database error the message is shown and the function keeps its
                    ' initial False.
                    MessageBox.Show("Error al validar la autorización: " & ex.Message)
                Finally
                    If cnn.State = ConnectionState.Open Then cnn.Close()
                End Try
            End Using
        End Using

    End Function

    Private Sub frmAutorizacionPuntoVenta_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        UsernameTextBox.Focus()
    End Sub
End Class
