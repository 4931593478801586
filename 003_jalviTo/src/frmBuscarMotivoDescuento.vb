''' <summary>Pide el motivo del descuento del renglón; la factura lo recibe en vidMotivoDescuento.</summary>
Public Class frmBuscarMotivoDescuento

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmBuscarMotivoDescuento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillMotivoDescuento(cbMotivoDescuento)
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If cbMotivoDescuento.SelectedValue Is Nothing OrElse Val(cbMotivoDescuento.SelectedValue) = 0 Then
            ShowErrorMessage("Seleccione el motivo de descuento.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim vFormaPadre As Object = fnFormaQueAbre(Me, "vidMotivoDescuento")
        If vFormaPadre IsNot Nothing Then vFormaPadre.vidMotivoDescuento = CInt(cbMotivoDescuento.SelectedValue)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
