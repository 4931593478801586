''' <summary>Complemento de personas físicas integrantes de coordinados: clave vehicular, placa y RFC. Los datos quedan en la factura en captura.</summary>
Public Class frmComplementoCoordinados33
    Private vidFact As String
    Private ReadOnly Campos() As String = {"ClaveVehicular", "Placa", "RFCPF"}

    Public Sub New(ByVal idFact As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFact = idFact
    End Sub

    Private Sub frmComplementoCoordinados33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarComplemento(Me, "", Campos, vidFact, "DatosComplementoCoordinados")
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        GuardarComplemento(Me, "", Campos, vidFact, "DatosComplementoCoordinados")
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
