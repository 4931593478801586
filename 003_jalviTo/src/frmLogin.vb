Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports Telerik.WinControls

''' <summary>
''' The sign-in dialog frmPrincipal opens before anything else. It connects with the jalviTo
''' connection setting, lists the companies, checks the user and password against Usuarios and then
''' loads the session: the company, its configuration and certificate, the user's flags, and Logged.
''' </summary>
Public Class frmLogin

    ' Under Mono a message box is a form, owned by the dialog it is shown from and never disposed. A
    ' closed dialog that nobody disposes keeps owning it; when both are finalized, Mono's
    ' Form.Dispose(False) lets go of it by laying the dialog out on the finalizer thread, where the
    ' dialog's fonts may be freed already, and the GDI+ error there ended the program. So every form lets
    ' go of the forms it owns when it closes, on its own thread; the sign-in, which every start passes,
    ' joins that to the open forms whenever the program is idle. On Windows no form here owns another.
    Shared Sub New()
        AddHandler Application.Idle, AddressOf UnirCierre
    End Sub

    Private Shared Sub UnirCierre(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms
            RemoveHandler f.FormClosed, AddressOf SoltarPropias
            AddHandler f.FormClosed, AddressOf SoltarPropias
        Next
    End Sub

    Private Shared Sub SoltarPropias(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        For Each propia As Form In CType(sender, Form).OwnedForms
            CType(sender, Form).RemoveOwnedForm(propia)
        Next
    End Sub

    Public Sub New()

        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub frmLogin_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Logged = False
        ' Messages shown before a company is chosen take their title from an empty company.
        If DatosEmpresa Is Nothing Then DatosEmpresa = New TEmpresa
        AsignarConexiones(My.Settings.jalviToConnectionString, My.Settings.ixdaToRALNEZO_CFDiConnectionString)
        FillEmpresas(cbEmpresa)
        ' With a single company there is nothing to choose.
        If cbEmpresa.Items.Count = 2 Then cbEmpresa.SelectedIndex = 1
        UsernameTextBox.Select()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEnviar.Click
        If UsernameTextBox.Text = "" Then
            ShowErrorMessage("Escriba su nombre de usuario.", "Información requerida.")
            UsernameTextBox.Select()
            Exit Sub
        End If
        If Val(cbEmpresa.SelectedValue) = 0 Then
            ShowErrorMessage("Seleccione la empresa.", "Información requerida.")
            cbEmpresa.Select()
            Exit Sub
        End If

        Dim vidUsuario As Integer = fnUsuarioCorrecto(UsernameTextBox.Text, PasswordTextBox.Text)
        If vidUsuario = 0 Then
            ShowErrorMessage("Usuario o contraseña incorrectos.", "Acceso denegado")
            PasswordTextBox.Text = ""
            PasswordTextBox.Select()
            Exit Sub
        End If

        Try
            fnDatosEmpresa(CInt(cbEmpresa.SelectedValue))
            CargarDatosUsuario(vidUsuario)
            FechaServidor = Format(fnFechaServidor(), "dd/MM/yyyy")
            Logged = True
            Me.Close()
        Catch ex As Exception
            ShowErrorMessage(ex.Message, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' The id of the active user with that name and password, or 0 when there is none. A user with
    ''' no Estatus counts as active.
    ''' </summary>
    Private Function fnUsuarioCorrecto(ByVal usu As String, ByVal pass As String) As Integer
        Using cnn As New SqlConnection(StringConection)
            Using cmd = cnn.CreateCommand
                Try
                    cmd.CommandText = "select idUsuario from Usuarios WHERE Usuario = @Usuario AND Password = @Pass AND isnull(Estatus,'A') = 'A'"
                    cmd.Parameters.AddWithValue("@Usuario", usu)
                    cmd.Parameters.AddWithValue("@Pass", pass)
                    cnn.Open()
                    Return CInt(Val(cmd.ExecuteScalar & ""))
                Catch ex As Exception
                    ShowErrorMessage(ex.Message, "Error")
                    Return 0
                Finally
                    If cnn.State = ConnectionState.Open Then cnn.Close()
                End Try
            End Using
        End Using
    End Function

End Class
