Imports System.Data.SqlClient

''' <summary>
''' Las seis firmas que imprimen las estimaciones de la empresa (nombre, cargo y leyenda de cada
''' una), guardadas en FacturasConstFirmas; el reporte de la estimación las lee de ahí.
''' </summary>
Public Class frmFacturaConstFirmas33
    Private ReadOnly vNumeros() As String = {"Uno", "Dos", "Tres", "Cuatro", "Cinco", "Seis"}

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    ''' <summary>The text box of a column, such as "NombreUno".</summary>
    Private Function Caja(ByVal Columna As String) As Control
        Return Me.Controls("txt" & Columna)
    End Function

    Private Function Columnas() As List(Of String)
        Dim l As New List(Of String)
        For Each n As String In vNumeros
            l.AddRange({"Nombre" & n, "Cargo" & n, "Autoriza" & n})
        Next
        Return l
    End Function

    Private Sub frmFacturaConstFirmas33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT " & String.Join(",", Columnas()) & " FROM FacturasConstFirmas WHERE idEmpresa = @idEmpresa", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        For Each c As String In Columnas()
                            Caja(c).Text = CStr(If(IsDBNull(dr(c)), "", dr(c)))
                        Next
                    End If
                End Using
            End Using
        End Using
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                Using cmd As New SqlCommand("DELETE FROM FacturasConstFirmas WHERE idEmpresa = @idEmpresa", cn, tr)
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    cmd.ExecuteNonQuery()
                End Using
                Using cmd As New SqlCommand("INSERT INTO FacturasConstFirmas (idEmpresa," & String.Join(",", Columnas()) & ") VALUES (@idEmpresa,@" & String.Join(",@", Columnas()) & ")", cn, tr)
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    For Each c As String In Columnas()
                        cmd.Parameters.AddWithValue("@" & c, Caja(c).Text.Trim)
                    Next
                    cmd.ExecuteNonQuery()
                End Using
                tr.Commit()
            Catch ex As Exception
                tr.Rollback()
                ShowErrorMessage("No se pudieron guardar las firmas: " & ex.Message, DatosEmpresa.Nombre)
                Exit Sub
            End Try
        End Using
        ShowValidationMessage("Guardado correctamente.", DatosEmpresa.Nombre)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
