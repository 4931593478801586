Imports Telerik.WinControls

''' <summary>
''' A rounded, gray-bordered dialog checks a username and password against the Usuarios table and
''' stores the Boolean result in vAutorizacionCambio before closing. Pressing btnEnviar runs
''' fnUsuarioCorrecto, and its result is stored whether it is true or false. Closing with btnCerrar
''' leaves that value as it was.
''' </summary>
Public Class frmAutorizacionCambios


#Region "New"
    Public Sub New()
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub 'New
#End Region
#Region "btnCerrar_Click"
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Close()
    End Sub
#End Region
#Region "btnEnviar_Click"
    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        ' A rejected login and a database error both give False, so the value is set on every
        ' send.
        vAutorizacionCambio = fnUsuarioCorrecto(UsernameTextBox.Text, PasswordTextBox.Text)
        Me.Close()
    End Sub
#End Region
#Region "fnUsuarioCorrecto"
    Private Function fnUsuarioCorrecto(ByVal usu As String, ByVal pass As String) As Boolean
        fnUsuarioCorrecto = False

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                cn.Open()
                Using cmd As SqlClient.SqlCommand = cn.CreateCommand()
                    Dim vErrorTMP As String = ""


                    cmd.Connection = cn
                    Try


                        ' Only active users (Estatus 'A') with idTipoUsuario 1 match. A count of 0
                        ' converts to False and any positive count to True, so one matching row
                        ' gives True.
                        cmd.CommandText = "select count(0) from Usuarios WHERE   Usuario = @Usuario AND Password = @Pass AND Estatus = 'A' And idTipoUsuario = 1 "

                        cmd.Parameters.AddWithValue("@Usuario", usu)
                        cmd.Parameters.AddWithValue("@Pass", pass)
                        fnUsuarioCorrecto = CBool(cmd.ExecuteScalar())


                    Catch ex As Exception
                        ' The error is shown, and the function keeps the False set at its start.
                        MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)


                    Finally

                        If cn.State = ConnectionState.Open Then


                            cn.Close()


                        End If

                    End Try
                End Using
            Finally


            End Try
        End Using




    End Function
#End Region

    Private Sub frmAutorizacionCambios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Puts the cursor in the username box when the dialog opens.
        UsernameTextBox.Focus()
    End Sub
End Class
