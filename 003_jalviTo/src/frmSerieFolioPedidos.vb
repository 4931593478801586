Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' The customer order folios of each user (SerieFolioPedido): the last folio a user has used.
''' With "folio de pedido por usuario" set in the configuration, each order a user saves takes
''' the next one and moves it on.
''' </summary>
Public Class frmSerieFolioPedidos

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmSerieFolioPedidos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillUsuarios(cbUsuario)
        Buscar()
    End Sub

    Private Sub Buscar()
        Dim t As New DataTable
        Using cnn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT S.idUsuario, ISNULL(U.NombreCompleto,'') AS Usuario, S.Folio FROM SerieFolioPedido S LEFT JOIN Usuarios U ON U.idUsuario = S.idUsuario ORDER BY U.NombreCompleto", cnn)
                da.Fill(t)
            End Using
        End Using
        dgFolios.DataSource = t
        dgFolios.Columns("idUsuario").Visible = False
        dgFolios.Columns("Usuario").Width = 300
        dgFolios.ClearSelection()
    End Sub

    Private Sub dgFolios_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFolios.CellClick
        If e.RowIndex < 0 Then Exit Sub
        cbUsuario.SelectedValue = CInt(dgFolios.Rows(e.RowIndex).Cells("idUsuario").Value)
        txtFolio.Text = CStr(dgFolios.Rows(e.RowIndex).Cells("Folio").Value)
    End Sub

    Private Sub txtFolio_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFolio.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    ''' <summary>Sets the user's last folio, adding the user's row the first time.</summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Val(cbUsuario.SelectedValue) = 0 Then
            datos.ShowErrorMessage("Seleccione el usuario.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If txtFolio.Text.Trim = "" Then
            datos.ShowErrorMessage("Capture el último folio usado.", DatosEmpresa.Nombre)
            txtFolio.Focus()
            Exit Sub
        End If
        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using cmd As New SqlCommand("UPDATE SerieFolioPedido SET Folio = @Folio WHERE idUsuario = @idUsuario", cnn)
                cmd.Parameters.AddWithValue("@Folio", CInt(txtFolio.Text))
                cmd.Parameters.AddWithValue("@idUsuario", CInt(cbUsuario.SelectedValue))
                If cmd.ExecuteNonQuery() = 0 Then
                    cmd.CommandText = "INSERT INTO SerieFolioPedido (Folio, idUsuario) VALUES (@Folio, @idUsuario)"
                    cmd.ExecuteNonQuery()
                End If
            End Using
        End Using
        Buscar()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
