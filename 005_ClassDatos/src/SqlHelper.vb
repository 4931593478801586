Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Runs commands on a SqlConnection for datos and the forms. A connection that comes closed is
''' opened for the call and closed again afterwards; an open one is left open.
''' </summary>
Public NotInheritable Class SqlHelper

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Fills dataSet with every result of the command. The n-th result goes into the table named
    ''' tableNames(n), which is created when dataSet does not hold it yet.
    ''' </summary>
    Public Shared Sub FillDataset(ByVal connection As SqlConnection, ByVal commandType As CommandType,
                                  ByVal commandText As String, ByVal dataSet As DataSet,
                                  ByVal tableNames() As String, ByVal ParamArray commandParameters() As SqlParameter)
        Run(connection, commandType, commandText, commandParameters,
            Function(cmd)
                Using da As New SqlDataAdapter(cmd)
                    ' The adapter names the results Table, Table1, Table2 ...
                    If tableNames IsNot Nothing Then
                        For i As Integer = 0 To tableNames.Length - 1
                            da.TableMappings.Add(If(i = 0, "Table", "Table" & i), tableNames(i))
                        Next
                    End If
                    Return da.Fill(dataSet)
                End Using
            End Function)
    End Sub

    Public Shared Function ExecuteDataset(ByVal connection As SqlConnection, ByVal commandType As CommandType,
                                          ByVal commandText As String, ByVal ParamArray commandParameters() As SqlParameter) As DataSet
        Dim ds As New DataSet
        FillDataset(connection, commandType, commandText, ds, Nothing, commandParameters)
        Return ds
    End Function

    ''' <summary>
    ''' Returns the number of rows the command changed.
    ''' </summary>
    Public Shared Function ExecuteNonQuery(ByVal connection As SqlConnection, ByVal commandType As CommandType,
                                           ByVal commandText As String, ByVal ParamArray commandParameters() As SqlParameter) As Integer
        Return Run(connection, commandType, commandText, commandParameters, Function(cmd) cmd.ExecuteNonQuery())
    End Function

    Private Shared Function Run(ByVal connection As SqlConnection, ByVal commandType As CommandType,
                                ByVal commandText As String, ByVal commandParameters() As SqlParameter,
                                ByVal work As Func(Of SqlCommand, Integer)) As Integer
        Dim mustClose As Boolean = connection.State <> ConnectionState.Open
        If mustClose Then
            connection.Open()
        End If
        Using cmd As New SqlCommand(commandText, connection)
            cmd.CommandType = commandType
            Try
                If commandParameters IsNot Nothing Then
                    For Each p As SqlParameter In commandParameters
                        ' Callers size their arrays by upper bound, so the last entry may be
                        ' Nothing.
                        If p Is Nothing Then Continue For
                        ' A parameter left at Nothing would count as not supplied; it is sent
                        ' as NULL.
                        If p.Value Is Nothing AndAlso (p.Direction = ParameterDirection.Input OrElse p.Direction = ParameterDirection.InputOutput) Then
                            p.Value = DBNull.Value
                        End If
                        cmd.Parameters.Add(p)
                    Next
                End If
                Return work(cmd)
            Finally
                ' Frees the parameters, so a caller can pass the same array to the next call.
                cmd.Parameters.Clear()
                If mustClose Then
                    connection.Close()
                End If
            End Try
        End Using
    End Function

End Class
