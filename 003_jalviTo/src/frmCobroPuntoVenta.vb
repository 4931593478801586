Imports ClassDatos

''' <summary>
''' Cobro del ticket: forma y condiciones de pago, lo recibido y el cambio. Deja el pago en
''' PagoTicket y PagoCorrecto para la venta que lo abrió.
''' </summary>
Public Class frmCobroPuntoVenta
    Inherits Telerik.WinControls.UI.ShapedForm
    Dim vTotal As Double
    Dim vNombreCliente As String

    Public Sub New(ByVal Total As Double, ByVal NombreCliente As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 0
        vTotal = Total
        vNombreCliente = NombreCliente
        InitializeComponent()
    End Sub

    Private Sub frmCobroPuntoVenta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        PagoCorrecto = False
        vSoloGuardar = False
        lblCliente.Text = vNombreCliente
        FillFormaPago33(cbFormaPago)
        FillCondicionesPago(cbCondicionesPago)
        cbFormaPago.SelectedValue = "01"
        If cbCondicionesPago.Items.Count > 1 Then cbCondicionesPago.SelectedIndex = 1
        txtTotal.Text = Format(vTotal, "0.00")
        txtRecibido.Text = Format(vTotal, "0.00")
        ActiveControl = txtRecibido
        txtRecibido.SelectAll()
    End Sub

    Private Sub txtRecibido_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecibido.KeyPress
        NumConFracPositivos(txtRecibido, e)
    End Sub

    Private Sub txtRecibido_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecibido.TextChanged
        txtCambio.Text = Format(Val(txtRecibido.Text) - vTotal, "0.00")
    End Sub

    Private Function esCredito() As Boolean
        Dim vCondicion As String = cbCondicionesPago.Text.ToUpper
        Return vCondicion.Contains("CREDITO") Or vCondicion.Contains("CRÉDITO") Or vCondicion.Contains("APARTADO")
    End Function

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        PagoCorrecto = False
        If cbFormaPago.SelectedIndex <= 0 Then
            MessageBox.Show("Debe seleccionar la forma de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbFormaPago.Focus()
            Exit Sub
        End If
        If cbCondicionesPago.SelectedIndex <= 0 Then
            MessageBox.Show("Debe seleccionar las condiciones de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbCondicionesPago.Focus()
            Exit Sub
        End If
        ' A crédito no se recibe el total; de contado lo recibido debe cubrirlo.
        If Not esCredito() And Val(txtRecibido.Text) < vTotal Then
            MessageBox.Show("Fondo insuficiente.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtRecibido.Focus()
            Exit Sub
        End If
        Dim vPago As New TPagoTicket
        vPago.idFormaPago = cbFormaPago.SelectedValue
        vPago.idMetodoPago = If(esCredito(), "PPD", "PUE")
        vPago.idCondicionesPago = cbCondicionesPago.SelectedValue
        vPago.Recibido = Val(txtRecibido.Text)
        vPago.Cambio = Math.Max(0, Val(txtRecibido.Text) - vTotal)
        vPago.NotaVenta = txtNotaVenta.Text
        vPago.Moneda = "MXN"
        vPago.RecibidoUSD = 0
        vPago.TipoCambio = 1
        PagoTicket = New TPagoTicket() {vPago}
        vSoloGuardar = chkSoloGuardar.Checked
        PagoCorrecto = True
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        PagoCorrecto = False
        Me.Close()
    End Sub
End Class
