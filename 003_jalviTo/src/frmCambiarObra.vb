' Dialog that moves a document to another obra: loading fills the obra list and preselects the
' current one, and saving writes the chosen obra to Facturas or Compras before closing.
Imports Telerik.WinControls

Public Class frmCambiarObra
    Dim ld_Tipo As Integer
    Dim ld_idFact As Integer
    Dim ld_idObra As Integer
    Public Sub New(ByVal vidfact As Integer, ByVal vidObra As Integer, Tipo As Integer)

        ' Esta llamada  es exigida por el diseñador.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        ld_idFact = vidfact
        ld_idObra = vidObra
        ' Zero means an invoice; any other value is treated as a purchase when saving.
        ld_Tipo = Tipo
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmViaticoComprobacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillObra(cbObra)
        ' This runs after FillObra so that the stored obra id has a list item to match.
        Me.cbObra.SelectedValue = ld_idObra
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Me.ld_Tipo = 0 Then
            EjecutarQuerySinResultados("Update Facturas set idObra=" & Me.cbObra.SelectedValue & " Where idFactura= " & ld_idFact)
        Else
            EjecutarQuerySinResultados("Update Compras set idObra=" & Me.cbObra.SelectedValue & " Where idCompra= " & ld_idFact)
        End If

        Me.Close()
    End Sub
End Class
