Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' The advance payments (Anticipos) received on a quote: the payments so far, the balance, and a
''' new advance, which may not exceed the balance. Opened from the quote screen with the customer's
''' name, the quote id and its total; the advances pass to the invoice's collections when the
''' quote is invoiced at the point of sale.
''' </summary>
Public Class frmAnticipos
    Private ld_idCotizacion As String
    Private ld_Total As Double

    Public Sub New(ByVal NombreCliente As String, ByVal idCotizacion As String, ByVal Total As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        lblEncabezado.Text = "Anticipos recibidos de " & NombreCliente
        ld_idCotizacion = idCotizacion
        ld_Total = Val(Total.Replace("$", "").Replace(",", ""))
    End Sub

    Private Sub frmAnticipos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillFormaPago33(cbFormaPago)
        FillBancos(cbBanco)
        txtTotal.Text = Format(ld_Total, "c")
        txtFecha.Text = fnFechaServidor()
        If Val(ld_idCotizacion) = 0 Then
            datos.ShowErrorMessage("Guarde la cotización antes de registrar sus anticipos.", DatosEmpresa.Nombre)
            btnGuardar.Enabled = False
        End If
        Buscar()
    End Sub

    ''' <summary>Lists the quote's advances and shows what has been collected and the balance, prefilled as the new amount.</summary>
    Private Sub Buscar()
        Dim t As New DataTable
        Using cnn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT C.idAnticipo, C.Fecha, C.Cantidad, ISNULL(C.NumeroDocumento,'') AS NumeroDocumento, ISNULL(C.idFormaPago,'') AS FormaPago, " &
                    "ISNULL(B.Banco,'') AS Banco, ISNULL(C.Observaciones,'') AS Observaciones FROM Anticipos C LEFT JOIN Bancos B ON B.idBanco = C.idBanco " &
                    "WHERE C.idCotizacion = @idCotizacion ORDER BY C.Fecha, C.idAnticipo", cnn)
                da.SelectCommand.Parameters.AddWithValue("@idCotizacion", Val(ld_idCotizacion))
                da.Fill(t)
            End Using
        End Using
        dgAnticipos.DataSource = t
        dgAnticipos.Columns("idAnticipo").Visible = False
        dgAnticipos.Columns("Cantidad").DefaultCellStyle.Format = "c"
        Dim Pagado As Double = 0
        For Each r As DataRow In t.Rows
            Pagado += CDbl(r("Cantidad"))
        Next
        txtTotalPagado.Text = Format(Pagado, "c")
        txtSaldo.Text = Format(Math.Round(ld_Total - Pagado, 2), "c")
        txtImporte.Text = Format(Math.Round(ld_Total - Pagado, 2), "0.00")
        dgAnticipos.ClearSelection()
    End Sub

    Private Sub txtImporte_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtImporte.KeyPress
        NumConFrac(sender, e)
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim Importe As Double = Val(txtImporte.Text.Replace("$", "").Replace(",", ""))
        Dim Saldo As Double = CDbl(txtSaldo.Text.Replace("$", "").Replace(",", ""))
        If Importe <= 0 Then
            datos.ShowErrorMessage("Capture el importe del anticipo.", DatosEmpresa.Nombre)
            txtImporte.Focus()
            Exit Sub
        End If
        If Math.Round(Importe, 2) > Math.Round(Saldo, 2) Then
            datos.ShowErrorMessage("Revise la cantidad. No puede ser mayor al saldo.", DatosEmpresa.Nombre)
            txtImporte.Focus()
            Exit Sub
        End If
        Dim Fecha As Date
        If Not Date.TryParse(txtFecha.Text, Fecha) Then
            datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
            txtFecha.Focus()
            Exit Sub
        End If
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("INSERT INTO Anticipos (idCotizacion, idBanco, Fecha, Cantidad, NumeroDocumento, idUsuario, Observaciones, idFormaPago) " &
                    "VALUES (@idCotizacion, @idBanco, @Fecha, @Cantidad, @NumeroDocumento, @idUsuario, @Observaciones, @idFormaPago)", cnn)
                cmd.Parameters.AddWithValue("@idCotizacion", Val(ld_idCotizacion))
                cmd.Parameters.AddWithValue("@idBanco", Val(cbBanco.SelectedValue))
                cmd.Parameters.AddWithValue("@Fecha", Fecha)
                cmd.Parameters.AddWithValue("@Cantidad", Importe)
                cmd.Parameters.AddWithValue("@NumeroDocumento", txtNumeroDocumento.Text.Trim)
                cmd.Parameters.AddWithValue("@idUsuario", idUsuario)
                cmd.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text.Trim)
                cmd.Parameters.AddWithValue("@idFormaPago", CStr(If(cbFormaPago.SelectedValue, "")))
                cnn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
        txtNumeroDocumento.Text = ""
        txtObservaciones.Text = ""
        Buscar()
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        If dgAnticipos.CurrentRow Is Nothing OrElse dgAnticipos.SelectedRows.Count = 0 Then
            datos.ShowErrorMessage("Seleccione el anticipo a eliminar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If MessageBox.Show("¿Desea eliminar el anticipo seleccionado?", DatosEmpresa.Nombre, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("DELETE FROM Anticipos WHERE idAnticipo = @idAnticipo", cnn)
                cmd.Parameters.AddWithValue("@idAnticipo", CInt(dgAnticipos.CurrentRow.Cells("idAnticipo").Value))
                cnn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Buscar()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
