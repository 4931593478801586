''' <summary>Complemento de pago en especie: clave PIC, folio de solicitud y datos de la pieza de arte. Los datos quedan en la factura en captura.</summary>
Public Class frmComplementoPagoEnEspecie33
    Private vidFact As String
    Private ReadOnly Campos() As String = {"CvePIC", "FolioSolDon", "PzaArtNombre", "PzaArtTecn", "PzaArtAProd", "PzaArtDim"}

    Public Sub New(ByVal idFact As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFact = idFact
    End Sub

    Private Sub frmComplementoPagoEnEspecie33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarComplemento(Me, "", Campos, vidFact, "DatosComplementoPagoEspecies")
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        GuardarComplemento(Me, "", Campos, vidFact, "DatosComplementoPagoEspecies")
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
