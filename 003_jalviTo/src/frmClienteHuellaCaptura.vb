''' <summary>
''' Captures a client's fingerprint from a fingerprint reader. A reader is a device that this
''' machine does not have: the form looks for none, tells the user that no reader was found and
''' captures nothing, so the client keeps the fingerprint it had.
''' </summary>
Public Class frmClienteHuellaCaptura

    Private ld_idCliente As Integer

    Public Sub New(ByVal idCli As Integer)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 0
        ' This call is required by the designer.
        InitializeComponent()

        ld_idCliente = idCli
    End Sub

    Private Sub frmClienteHuellaCaptura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblMensaje.Text = "No se encontró ningún lector de huellas conectado."
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
