''' <summary>Complemento del Instituto Nacional Electoral: proceso, comité, contabilidad y entidad de la factura.</summary>
Public Class frmComplementoINE33
    Private vidFact As String
    Private ReadOnly Campos() As String = {"TipoProceso", "TipoComite", "idContabilidad", "ClaveEntidad", "Ambito", "idContabilidadEntidad"}

    Public Sub New(ByVal idFact As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFact = idFact
    End Sub

    Private Sub frmComplementoINE33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarComplemento(Me, "FacturasComplementoINE", Campos, vidFact, "DatosComplementoINE")
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        GuardarComplemento(Me, "FacturasComplementoINE", Campos, vidFact, "DatosComplementoINE")
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
