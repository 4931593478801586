''' <summary>Complemento detallista: pedido, remisión, contrarrecibo y claves GLN de comprador y vendedor. Los datos quedan en la factura en captura.</summary>
Public Class frmComplementoDetallista33
    Private vidFact As String
    Private ReadOnly Campos() As String = {"NumeroPedido", "FechaPedido", "NumeroRemision", "NumeroContraRecibo", "FechaContraRecibo", "GLNComprador", "DptoLiverpool", "GLNVendedor", "NumeroEmisor"}

    Public Sub New(ByVal idFact As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFact = idFact
    End Sub

    Private Sub frmComplementoDetallista33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarComplemento(Me, "", Campos, vidFact, "DatosComplementoDetallista")
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        GuardarComplemento(Me, "", Campos, vidFact, "DatosComplementoDetallista")
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
