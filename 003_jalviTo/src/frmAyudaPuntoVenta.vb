''' <summary>Las teclas de la pantalla de venta.</summary>
Public Class frmAyudaPuntoVenta

    Private Sub frmAyudaPuntoVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtAyuda.Text = String.Join(vbCrLf, New String() {
            "F1      Esta ayuda",
            "F3      Verificador de precios",
            "F5      Activa o desactiva la edición del detalle",
            "F8      Buscar tallas y colores",
            "F9      Cambiar el tipo de documento",
            "F10     Imprimir la cuenta del ticket pendiente",
            "F11     Nuevo ticket",
            "F12     Cobrar",
            "Ctrl+A  Autorizar precio y descuento (en cantidad)",
            "Ctrl+T  Convertir cotizaciones en ticket",
            "Ctrl+D  Convertir un pedido de cliente en ticket",
            "Ctrl+F  Precargar un ticket guardado",
            "Enter   En el producto busca su código; en la cantidad agrega el artículo"})
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
