Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' The collections (Cobros) of one sales document: the payments received so far, the balance,
''' and a new payment, which may not exceed the balance. Opened from the invoice screens and the
''' point of sale with the customer's name, the document id and its total; the point of sale's
''' tickets are notes of sale, whose collections also carry the note's id (idNotaVenta) until the
''' note is invoiced.
''' </summary>
Public Class frmCobros
    Private ld_idFactura As String
    Private ld_Total As Double
    Private ld_NotaVenta As Boolean
    Private cargando As Boolean

    Public Sub New(ByVal NombreCliente As String, ByVal idFactura As String, ByVal Total As String, ByVal NotaVenta As Boolean)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        lblEncabezado.Text = "Cobros realizados a " & NombreCliente
        ld_idFactura = idFactura
        ld_Total = Val(Total.Replace("$", "").Replace(",", ""))
        ld_NotaVenta = NotaVenta
    End Sub

    Private Sub frmCobros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargando = True
        FillFormaPago33(cbFormaPago)
        FillBancos(cbBanco)
        FillCuentasBancos(cbCuentaBanco, cbBanco.SelectedValue)
        txtTotal.Text = Format(ld_Total, "c")
        txtFecha.Text = fnFechaServidor()
        cargando = False
        If Val(ld_idFactura) = 0 Then
            datos.ShowErrorMessage("Guarde el documento antes de registrar sus cobros.", DatosEmpresa.Nombre)
            btnGuardar.Enabled = False
        End If
        Buscar()
    End Sub

    ''' <summary>Lists the document's collections and shows what has been collected and the balance, prefilled as the new amount.</summary>
    Private Sub Buscar()
        Dim t As New DataTable
        Using cnn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT C.idCobro, C.Fecha, C.Cantidad, ISNULL(C.NumeroDocumento,'') AS NumeroDocumento, ISNULL(C.idFormaPago,'') AS FormaPago, " &
                    "ISNULL(B.Banco,'') AS Banco, ISNULL(C.Observaciones,'') AS Observaciones FROM Cobros C LEFT JOIN Bancos B ON B.idBanco = C.idBanco " &
                    "WHERE C.idFactura = @idFactura ORDER BY C.Fecha, C.idCobro", cnn)
                da.SelectCommand.Parameters.AddWithValue("@idFactura", Val(ld_idFactura))
                da.Fill(t)
            End Using
        End Using
        dgCobros.DataSource = t
        dgCobros.Columns("idCobro").Visible = False
        dgCobros.Columns("Cantidad").DefaultCellStyle.Format = "c"
        Dim Cobrado As Double = 0
        For Each r As DataRow In t.Rows
            Cobrado += CDbl(r("Cantidad"))
        Next
        txtTotalCobrado.Text = Format(Cobrado, "c")
        txtSaldo.Text = Format(Math.Round(ld_Total - Cobrado, 2), "c")
        txtImporte.Text = Format(Math.Round(ld_Total - Cobrado, 2), "0.00")
        dgCobros.ClearSelection()
    End Sub

    Private Sub cbBanco_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBanco.SelectedIndexChanged
        If Not cargando Then FillCuentasBancos(cbCuentaBanco, cbBanco.SelectedValue)
    End Sub

    Private Sub txtImporte_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtImporte.KeyPress
        NumConFrac(sender, e)
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim Importe As Double = Val(txtImporte.Text.Replace("$", "").Replace(",", ""))
        Dim Saldo As Double = CDbl(txtSaldo.Text.Replace("$", "").Replace(",", ""))
        If Importe <= 0 Then
            datos.ShowErrorMessage("Capture el importe del cobro.", DatosEmpresa.Nombre)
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
            Using cmd As New SqlCommand("INSERT INTO Cobros (idFactura, idNotaVenta, idBanco, Fecha, Cantidad, NumeroDocumento, idUsuario, Observaciones, idCuentaBanco, idFormaPago) " &
                    "VALUES (@idFactura, @idNotaVenta, @idBanco, @Fecha, @Cantidad, @NumeroDocumento, @idUsuario, @Observaciones, @idCuentaBanco, @idFormaPago)", cnn)
                cmd.Parameters.AddWithValue("@idFactura", Val(ld_idFactura))
                cmd.Parameters.AddWithValue("@idNotaVenta", If(ld_NotaVenta, Val(ld_idFactura), 0))
                cmd.Parameters.AddWithValue("@idBanco", Val(cbBanco.SelectedValue))
                cmd.Parameters.AddWithValue("@Fecha", Fecha)
                cmd.Parameters.AddWithValue("@Cantidad", Importe)
                cmd.Parameters.AddWithValue("@NumeroDocumento", txtNumeroDocumento.Text.Trim)
                cmd.Parameters.AddWithValue("@idUsuario", idUsuario)
                cmd.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text.Trim)
                cmd.Parameters.AddWithValue("@idCuentaBanco", Val(cbCuentaBanco.SelectedValue))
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
        If dgCobros.CurrentRow Is Nothing OrElse dgCobros.SelectedRows.Count = 0 Then
            datos.ShowErrorMessage("Seleccione el cobro a eliminar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If MessageBox.Show("¿Desea eliminar el cobro seleccionado?", DatosEmpresa.Nombre, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("DELETE FROM Cobros WHERE idCobro = @idCobro", cnn)
                cmd.Parameters.AddWithValue("@idCobro", CInt(dgCobros.CurrentRow.Cells("idCobro").Value))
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
