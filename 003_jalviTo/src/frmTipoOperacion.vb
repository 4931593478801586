Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' Catalog of the payment operation types (TipoOperacion: efectivo, cheque, transferencia ...)
''' that the payment forms offer; opened from the commission payments form.
''' </summary>
Public Class frmTipoOperacion

    ''' <summary>Empty inserts a new type; "U" updates the row loaded from the grid.</summary>
    Protected strTableName As String = "TipoOperacion"
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmTipoOperacion_Load(sender As Object, e As EventArgs) Handles Me.Load
        hsFields.Add("txtidTipoOperacion", New String() {"idTipoOperacion", "KA", "N"})
        hsFields.Add("txtTipoOperacion", New String() {"TipoOperacion", "M", "V"})
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Try
            Using cnn As New SqlConnection(StringConection)
                Using da As New SqlDataAdapter("SELECT idTipoOperacion, TipoOperacion FROM TipoOperacion WHERE TipoOperacion like @Filtro ORDER BY TipoOperacion", cnn)
                    da.SelectCommand.Parameters.AddWithValue("@Filtro", "%" & txtTipoOperacion.Text.Trim & "%")
                    Dim t As New DataTable
                    da.Fill(t)
                    dgTipoOperacion.DataSource = t
                End Using
            End Using
            dgTipoOperacion.Columns("idTipoOperacion").Visible = False
            dgTipoOperacion.Columns("TipoOperacion").Width = 400
            dgTipoOperacion.ClearSelection()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgTipoOperacion_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTipoOperacion.CellClick
        If dgTipoOperacion.RowCount > 0 Then
            datos.FillControlsOnSelectRow(dgTipoOperacion, hsFields, Me)
            strOptType = "U"
        End If
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgTipoOperacion, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using cnn As New SqlConnection(StringConection)
                If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                    If strOptType = "U" Then
                        datos.UpdateItem(dgTipoOperacion, hsFields, strTableName, Me, cnn, DatosEmpresa.Nombre)
                    Else
                        txtidTipoOperacion.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cnn)
                    End If
                    btnLimpiar.PerformClick()
                    btnBuscar.PerformClick()
                End If
            End Using
        Catch ex As Exception
            If InStr(ex.Message, "idx_TipoOperacion") > 0 Then
                datos.ShowErrorMessage("Tipo de operación existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using cnn As New SqlConnection(StringConection)
            datos.DeleteItem(dgTipoOperacion, hsFields, strTableName, cnn, DatosEmpresa.Nombre)
        End Using
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
