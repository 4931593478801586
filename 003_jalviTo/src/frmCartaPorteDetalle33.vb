''' <summary>
''' Datos del traslado que se imprimen con la carta porte: remitente, destinatario, conductor y
''' placas del vehículo.
''' </summary>
Public Class frmCartaPorteDetalle33
    Private vidFact As String
    Private ReadOnly Campos() As String = {"Remitente", "DomicilioRemitente", "RFCremitente", "Destinatario", "DomicilioDestinatario", "RFCDestinatario", "Conductor", "Placas"}

    Public Sub New(ByVal idFact As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFact = idFact
    End Sub

    Private Sub frmCartaPorteDetalle33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarComplemento(Me, "FacturasCartaPorte", Campos, vidFact, "DatosCartaPorte")
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Val(vidFact) = 0 Then
            ShowErrorMessage("Debe guardar el traslado antes de capturar la carta porte.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        GuardarComplemento(Me, "FacturasCartaPorte", Campos, vidFact, "DatosCartaPorte")
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
