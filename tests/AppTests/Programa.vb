Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports Xunit

''' <summary>
''' Starts the program as its start does, on the stand-ins: the SQL Server stand-in on a free port
''' with a fresh data folder (its catalogs made from 003_jalviTo/db), the program's connection
''' settings pointed at it, and the sign-in through frmLogin with the first user of a new install.
''' </summary>
Public Class Programa
    Implements IDisposable

    Private ReadOnly server As Process
    Private ReadOnly dataFolder As String
    Public ReadOnly Puerto As Integer

    Public Sub New()
        Dim dll As String = GetType(Programa).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().
            First(Function(a) a.Key = "SqlStandIn").Value
        Puerto = PuertoLibre()
        dataFolder = Path.Combine(Path.GetTempPath(), "jalvito-tests-" & Guid.NewGuid().ToString("N"))
        Dim schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db")
        server = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {Puerto} ""{dataFolder}"" ""{schema}""") With {.UseShellExecute = False})
        EsperarPuerto(Puerto, server)
        ' Several file dialogs open on the user's Desktop; where there is none, Mono's dialog stops on a message.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim ajustes = jalviTo.My.MySettings.Default
        ajustes("jalviToConnectionString") = $"Data Source=127.0.0.1,{Puerto};Initial Catalog=jalviTo;User ID=sa;Password=sa"
        ajustes("ixdaToRALNEZO_CFDiConnectionString") = $"Data Source=127.0.0.1,{Puerto};Initial Catalog=ixdaToRALNEZO_CFDi;User ID=sa;Password=sa"
        IniciarSesion("a", "a")
        If Not jalviTo.Logged Then Throw New InvalidOperationException("The first user could not sign in.")
    End Sub

    ''' <summary>Signs in through frmLogin as a user would: user, password, the first company, Enviar.</summary>
    Public Shared Sub IniciarSesion(ByVal usuario As String, ByVal password As String)
        Using login As New jalviTo.frmLogin
            login.Show()
            Application.DoEvents()
            login.UsernameTextBox.Text = usuario
            login.PasswordTextBox.Text = password
            login.cbEmpresa.SelectedIndex = 1
            Dialogos.Cerrando(Sub() login.btnEnviar.PerformClick())
        End Using
    End Sub

    ''' <summary>Runs a query on the program's database and returns the first value.</summary>
    Public Function Valor(ByVal sql As String, ParamArray parametros As SqlParameter()) As Object
        Using cn As New SqlConnection(jalviTo.StringConection)
            Using cmd As New SqlCommand(sql, cn)
                cmd.Parameters.AddRange(parametros)
                cn.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Shared Function PuertoLibre() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return port
    End Function

    Public Shared Sub EsperarPuerto(ByVal port As Integer, ByVal proceso As Process)
        Dim deadline As Date = Date.Now.AddSeconds(60)
        Do
            Try
                Using c As New TcpClient()
                    c.Connect(IPAddress.Loopback, port)
                End Using
                Exit Do
            Catch ex As SocketException
                If proceso.HasExited OrElse Date.Now > deadline Then Throw New InvalidOperationException("A stand-in did not start: " & proceso.StartInfo.Arguments)
                Threading.Thread.Sleep(200)
            End Try
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms left open, and the fonts and images of every form, are freed here, while GDI+ is
        ' still up; left to the unloading of the test domain, a Font's finalizer could crash the host.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
        SqlConnection.ClearAllPools()
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        Try
            Directory.Delete(dataFolder, True)
        Catch ex As IOException
        End Try
    End Sub

End Class

<CollectionDefinition("Programa")>
Public Class ProgramaCollection
    Implements ICollectionFixture(Of Programa)
End Class

''' <summary>
''' Closes the modal dialogs (Mono's MessageBox is a form in Application.OpenForms) that an action
''' opens, and keeps their captions ("caption: button texts"; Mono draws the message itself).
''' </summary>
Public Module Dialogos

    Public Function Cerrando(ByVal action As Action) As List(Of String)
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim textos As New List(Of String)
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not before.Contains(f) AndAlso f.Modal Then
                                           textos.Add(f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
            t.Stop()
        End Using
        Return textos
    End Function

End Module
