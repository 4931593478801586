''' <summary>Elige la addenda del cliente que se captura para la factura guardada.</summary>
Public Class frmAddendas33
    Private vidFactura As String

    Public Sub New(ByVal idFactura As Object)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFactura = CStr(idFactura)
    End Sub

    Private Sub AbrirAddenda(ByVal vForma As Form)
        vForma.StartPosition = FormStartPosition.CenterScreen
        vForma.ShowDialog()
    End Sub

    Private Sub btnCostco_Click(sender As Object, e As EventArgs) Handles btnCostco.Click
        AbrirAddenda(New frmAddendaCostco33(vidFactura))
    End Sub

    Private Sub btnFEMSA_Click(sender As Object, e As EventArgs) Handles btnFEMSA.Click
        AbrirAddenda(New frmAddendaFEMSA33())
    End Sub

    Private Sub btnGNPTalleres_Click(sender As Object, e As EventArgs) Handles btnGNPTalleres.Click
        AbrirAddenda(New frmAddendaGNPTalleres33())
    End Sub

    Private Sub btnIMSS_Click(sender As Object, e As EventArgs) Handles btnIMSS.Click
        AbrirAddenda(New frmAddendaIMSS33())
    End Sub

    Private Sub btnQualitaTalleres_Click(sender As Object, e As EventArgs) Handles btnQualitaTalleres.Click
        AbrirAddenda(New frmAddendaQualitaTalleres33(vidFactura))
    End Sub

    Private Sub btnTordatra_Click(sender As Object, e As EventArgs) Handles btnTordatra.Click
        AbrirAddenda(New frmAddendaTordatra33(vidFactura))
    End Sub

    Private Sub btnZF_Click(sender As Object, e As EventArgs) Handles btnZF.Click
        AbrirAddenda(New frmAddendaZF33(vidFactura))
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
