Imports ClassDatos.datos

''' <summary>
''' Payments of one purchase (or of a payroll, from the payroll screen): the payments made so far
''' and the balance, and a new payment with its date, form of payment, bank account and document.
''' Each payment is a row of Pagos; the balance is the total less what Pagos holds for the id.
''' </summary>
Public Class frmPagos
    Inherits Telerik.WinControls.UI.ShapedForm

    Private ld_idCompra As Integer
    Private ld_Total As Double

    Public Sub New(ByVal Nombre As String, ByVal idCompra As Object, ByVal Total As Object, ByVal RFC As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ld_idCompra = CInt(Val(CStr(idCompra)))
        ld_Total = Val(CStr(Total).Replace("$", "").Replace(",", ""))
        lblProveedor.Text = Nombre & "   " & RFC
    End Sub

    Private Sub frmPagos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillFormaPago33(cbFormaPago)
        FillBancos(cbBanco)
        dtpFechaPago.Value = Now
        CargarPagos()
    End Sub

    ''' <summary>Shows the payments made and leaves the balance as the amount of the next one.</summary>
    Private Sub CargarPagos()
        dgPagos.DataSource = fnConsultaINV("SELECT P.idPago, P.FechaPago, P.cantidad AS Cantidad, P.idFormaPago AS FormaPago, ISNULL(B.Banco,'') AS Banco, P.NumeroDocumento, P.Observaciones " &
                                           "FROM Pagos P LEFT JOIN Bancos B ON B.idBanco = P.idBanco WHERE P.idCompra = @id ORDER BY P.idPago", "@id", ld_idCompra)
        dgPagos.Columns("idPago").Visible = False
        dgPagos.Columns("Cantidad").DefaultCellStyle.Format = "c"
        Dim Saldo As Double = Math.Round(ld_Total - fnPagado(), 2)
        lblTotal.Text = "Total: " & Format(ld_Total, "c") & "   Saldo: " & Format(Saldo, "c")
        txtCantidad.Text = Format(Saldo, "0.00")
    End Sub

    Private Function fnPagado() As Double
        Return CDbl(fnEjecutaINV("SELECT ISNULL(SUM(cantidad),0) FROM Pagos WHERE idCompra = @id", "@id", ld_idCompra))
    End Function

    Private Sub cbBanco_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBanco.SelectedIndexChanged
        If Val(CStr(cbBanco.SelectedValue)) > 0 Then FillCuentasBancos(cbCuentaBanco, CStr(cbBanco.SelectedValue)) Else cbCuentaBanco.DataSource = Nothing
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim Cantidad As Double = Val(txtCantidad.Text.Replace("$", "").Replace(",", ""))
        If Cantidad <= 0 Then
            ShowErrorMessage("Capture la cantidad del pago.", DatosEmpresa.Nombre)
            txtCantidad.Focus()
            Exit Sub
        End If
        If Cantidad > Math.Round(ld_Total - fnPagado(), 2) + 0.009 Then
            ShowErrorMessage("El pago es mayor que el saldo.", DatosEmpresa.Nombre)
            txtCantidad.Focus()
            Exit Sub
        End If
        If CStr(cbFormaPago.SelectedValue) = "0" Or CStr(cbFormaPago.SelectedValue) = "" Then
            ShowErrorMessage("Debe seleccionar la forma de pago.", DatosEmpresa.Nombre)
            cbFormaPago.Focus()
            Exit Sub
        End If
        fnEjecutaINV("INSERT INTO Pagos (cantidad, idCompra, NumeroDocumento, idBanco, idCuentaBanco, Fecha, FechaPago, idUsuario, Observaciones, idFormaPago) " &
                     "VALUES (@cantidad, @idCompra, @NumeroDocumento, @idBanco, @idCuentaBanco, GETDATE(), @FechaPago, @idUsuario, @Observaciones, @idFormaPago)",
                     "@cantidad", Cantidad, "@idCompra", ld_idCompra, "@NumeroDocumento", txtNumeroDocumento.Text, "@idBanco", CInt(Val(CStr(cbBanco.SelectedValue))),
                     "@idCuentaBanco", CInt(Val(CStr(cbCuentaBanco.SelectedValue))), "@FechaPago", FechaISO(dtpFechaPago.Value.ToShortDateString), "@idUsuario", idUsuario,
                     "@Observaciones", txtObservaciones.Text, "@idFormaPago", CStr(cbFormaPago.SelectedValue))
        ShowMessage("Pago guardado correctamente.", DatosEmpresa.Nombre)
        txtNumeroDocumento.Text = ""
        txtObservaciones.Text = ""
        CargarPagos()
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        If dgPagos.CurrentRow Is Nothing Then
            ShowErrorMessage("Debe seleccionar un pago.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If MessageBox.Show("¿Desea eliminar el pago seleccionado?", DatosEmpresa.Nombre, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            fnEjecutaINV("DELETE FROM Pagos WHERE idPago = @id", "@id", dgPagos.CurrentRow.Cells("idPago").Value)
            CargarPagos()
        End If
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
