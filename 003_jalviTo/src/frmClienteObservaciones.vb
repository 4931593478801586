Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' The customer's log: the notes recorded on a customer (ClienteObservaciones), newest first, and
''' a new note with its category, dated now and signed by the user. The customer log report
''' (frmReporteBitacoraCliente) lists them.
''' </summary>
Public Class frmClienteObservaciones
    Private ld_idCliente As String

    Public Sub New(ByVal idCliente As String, ByVal NombreCliente As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        ld_idCliente = idCliente
        lblCliente.Text = NombreCliente
    End Sub

    Private Sub frmClienteObservaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillCategoriaClienteObservaciones(cbCategoria)
        Buscar()
    End Sub

    Private Sub Buscar()
        Using cnn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT O.Fecha, O.Observaciones, ISNULL(C.Categoria,'') AS Categoria, ISNULL(U.NombreCompleto,'') AS Usuario " &
                    "FROM ClienteObservaciones O LEFT JOIN CategoriaClienteObservaciones C ON C.idCategoriaClienteObservaciones = O.idCategoriaClienteObservaciones " &
                    "LEFT JOIN Usuarios U ON U.idUsuario = O.idUsuario WHERE O.idCliente = @idCliente ORDER BY O.Fecha DESC", cnn)
                da.SelectCommand.Parameters.AddWithValue("@idCliente", Val(ld_idCliente))
                Dim t As New DataTable
                da.Fill(t)
                dgObservaciones.DataSource = t
            End Using
        End Using
        dgObservaciones.Columns("Observaciones").Width = 330
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If txtObservaciones.Text.Trim = "" Then
            datos.ShowErrorMessage("Capture la observación.", DatosEmpresa.Nombre)
            txtObservaciones.Focus()
            Exit Sub
        End If
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("INSERT INTO ClienteObservaciones (Fecha, idCliente, idCategoriaClienteObservaciones, idUsuario, Observaciones, idEmpresa) VALUES (GETDATE(), @idCliente, @idCategoria, @idUsuario, @Observaciones, @idEmpresa)", cnn)
                cmd.Parameters.AddWithValue("@idCliente", Val(ld_idCliente))
                cmd.Parameters.AddWithValue("@idCategoria", Val(cbCategoria.SelectedValue))
                cmd.Parameters.AddWithValue("@idUsuario", idUsuario)
                cmd.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text.Trim)
                cmd.Parameters.AddWithValue("@idEmpresa", Val(DatosEmpresa.idEmpresa))
                cnn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
        txtObservaciones.Text = ""
        Buscar()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
