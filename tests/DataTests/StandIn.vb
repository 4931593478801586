Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports Xunit

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) once for the tests, on a free port with a fresh
''' data folder, and creates its catalogs from the scripts in db/.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Private ReadOnly server As Process
    Private ReadOnly dataFolder As String
    Public ReadOnly ConnectionString As String

    Public Sub New()
        Dim dll As String = GetType(StandIn).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().
            First(Function(a) a.Key = "SqlStandIn").Value
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        dataFolder = Path.Combine(Path.GetTempPath(), "sqlstandin-" & Guid.NewGuid().ToString("N"))
        Dim schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db")
        server = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {port} ""{dataFolder}"" ""{schema}""") With {.UseShellExecute = False})
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do
            Try
                Using c As New TcpClient()
                    c.Connect(IPAddress.Loopback, port)
                End Using
                Exit Do
            Catch ex As SocketException
                If server.HasExited OrElse Date.Now > deadline Then Throw New InvalidOperationException("The SQL Server stand-in did not start: " & dll)
                Threading.Thread.Sleep(200)
            End Try
        Loop
        ConnectionString = $"Data Source=127.0.0.1,{port};Initial Catalog=DataTests;User ID=sa;Password=sa"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        Try
            Directory.Delete(dataFolder, True)
        Catch ex As IOException
        End Try
    End Sub

End Class

<CollectionDefinition("StandIn")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandIn)
End Class
