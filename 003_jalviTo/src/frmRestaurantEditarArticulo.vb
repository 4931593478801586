' Edits a cart line's quantity, discount percentage and note, and reports the result through
' shared variables. The constructor pre-fills quantity and discount. Aceptar rejects an empty or
' zero quantity, then sets EditarArticulo True and stores the new values before closing. Cerrar
' sets EditarArticulo False, so that flag tells whether the stored values apply.
Imports Telerik.WinControls

Public Class frmRestaurantEditarArticulo
    Sub New(ByVal cant As String, ByVal porcDesc As String)

        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 0
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        txtCantidad.Text = cant
        txtPorcientoDescuento.Text = porcDesc

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        EditarArticulo = False
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' OrElse short-circuits, so CDbl never runs on empty text.
        If String.IsNullOrEmpty(txtCantidad.Text) = True OrElse CDbl(txtCantidad.Text) = 0 Then
            ShowMessageLocal("La cantidad no puede ser ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If

        EditarArticulo = True
        nuevaCantidad = CDbl(txtCantidad.Text)
        nuevoPorientoDescuento = CDbl(txtPorcientoDescuento.Text)
        nuevoObservacionCuentaDetalle = txtObservacionesDetalleCuenta.Text
        Me.Close()
    End Sub

    Private Sub frmEditarArticulo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtCantidad.Focus()
    End Sub

    ''' <summary>
    ''' Keystrokes in the discount box go through NumConFracTextBox, and leaving it goes through
    ''' SoloPorcientos.
    ''' </summary>
    Private Sub txtPorcientoDescuento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPorcientoDescuento.KeyPress
        NumConFracTextBox(CType(sender, TextBox), e)
    End Sub

    Private Sub txtPorcientoDescuento_Leave(sender As Object, e As EventArgs) Handles txtPorcientoDescuento.Leave
        SoloPorcientos(sender)
    End Sub
End Class
