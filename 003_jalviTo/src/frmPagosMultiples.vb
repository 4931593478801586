Imports ClassDatos.datos

''' <summary>
''' One payment that settles several purchases of a supplier at once: each purchase gets a row of
''' Pagos for its whole balance, with the same date, form of payment, bank account and document.
''' </summary>
Public Class frmPagosMultiples
    Inherits Telerik.WinControls.UI.ShapedForm

    Private ld_idCompras() As String
    Private ld_Saldos() As String

    ''' <param name="idCompras">Purchase ids, each followed by a comma ("5,9,").</param>
    ''' <param name="Pagos">Their balances, in the same order ("100,50,").</param>
    Public Sub New(ByVal idCompras As String, ByVal Pagos As String, ByVal Total As Double, ByVal Nombre As String, ByVal RFC As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ld_idCompras = idCompras.TrimEnd(","c).Split(","c)
        ld_Saldos = Pagos.TrimEnd(","c).Split(","c)
        lblProveedor.Text = Nombre & "   " & RFC
        lblTotal.Text = "Total a pagar: " & Format(Total, "c")
    End Sub

    Private Sub frmPagosMultiples_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillFormaPago33(cbFormaPago)
        FillBancos(cbBanco)
        dtpFechaPago.Value = Now
        For i As Integer = 0 To ld_idCompras.Length - 1
            Dim Folio As Object = fnEjecutaINV("SELECT folio FROM Compras WHERE idCompra = @id", "@id", ld_idCompras(i))
            dgCompras.Rows.Add(ld_idCompras(i), If(Folio Is Nothing OrElse IsDBNull(Folio), "", CStr(Folio)), Format(Val(ld_Saldos(i)), "c"))
        Next
    End Sub

    Private Sub cbBanco_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBanco.SelectedIndexChanged
        If Val(CStr(cbBanco.SelectedValue)) > 0 Then FillCuentasBancos(cbCuentaBanco, CStr(cbBanco.SelectedValue)) Else cbCuentaBanco.DataSource = Nothing
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If CStr(cbFormaPago.SelectedValue) = "0" Or CStr(cbFormaPago.SelectedValue) = "" Then
            ShowErrorMessage("Debe seleccionar la forma de pago.", DatosEmpresa.Nombre)
            cbFormaPago.Focus()
            Exit Sub
        End If
        For i As Integer = 0 To ld_idCompras.Length - 1
            If Val(ld_Saldos(i)) <= 0 Then Continue For
            fnEjecutaINV("INSERT INTO Pagos (cantidad, idCompra, NumeroDocumento, idBanco, idCuentaBanco, Fecha, FechaPago, idUsuario, Observaciones, idFormaPago) " &
                         "VALUES (@cantidad, @idCompra, @NumeroDocumento, @idBanco, @idCuentaBanco, GETDATE(), @FechaPago, @idUsuario, @Observaciones, @idFormaPago)",
                         "@cantidad", Val(ld_Saldos(i)), "@idCompra", CInt(Val(ld_idCompras(i))), "@NumeroDocumento", txtNumeroDocumento.Text, "@idBanco", CInt(Val(CStr(cbBanco.SelectedValue))),
                         "@idCuentaBanco", CInt(Val(CStr(cbCuentaBanco.SelectedValue))), "@FechaPago", FechaISO(dtpFechaPago.Value.ToShortDateString), "@idUsuario", idUsuario,
                         "@Observaciones", txtObservaciones.Text, "@idFormaPago", CStr(cbFormaPago.SelectedValue))
        Next
        ShowMessage("Pagos guardados correctamente.", DatosEmpresa.Nombre)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
