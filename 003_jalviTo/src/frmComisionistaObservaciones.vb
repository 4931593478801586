Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' The log of the commission agent selected in frmComisionista (F5): the notes recorded on it
''' (ComisionistaObservaciones), newest first, and a new note dated now and signed by the user.
''' The agents' log report (frmReporteBitacoraComisionista) lists them.
''' </summary>
Public Class frmComisionistaObservaciones
    Private ld_idComisionista As String

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        ld_idComisionista = frmComisionista.txtidComisionista.Text
        lblComisionista.Text = frmComisionista.txtNombre.Text
    End Sub

    Private Sub frmComisionistaObservaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Buscar()
    End Sub

    Private Sub Buscar()
        Using cnn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT O.Fecha, O.Observaciones, ISNULL(U.NombreCompleto,'') AS Usuario FROM ComisionistaObservaciones O " &
                    "LEFT JOIN Usuarios U ON U.idUsuario = O.idUsuario WHERE O.idComisionista = @idComisionista ORDER BY O.Fecha DESC", cnn)
                da.SelectCommand.Parameters.AddWithValue("@idComisionista", Val(ld_idComisionista))
                Dim t As New DataTable
                da.Fill(t)
                dgObservaciones.DataSource = t
            End Using
        End Using
        dgObservaciones.Columns("Observaciones").Width = 380
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If txtObservaciones.Text.Trim = "" Then
            datos.ShowErrorMessage("Capture la observación.", DatosEmpresa.Nombre)
            txtObservaciones.Focus()
            Exit Sub
        End If
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("INSERT INTO ComisionistaObservaciones (idComisionista, Observaciones, Fecha, idUsuario) VALUES (@idComisionista, @Observaciones, GETDATE(), @idUsuario)", cnn)
                cmd.Parameters.AddWithValue("@idComisionista", Val(ld_idComisionista))
                cmd.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text.Trim)
                cmd.Parameters.AddWithValue("@idUsuario", idUsuario)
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
