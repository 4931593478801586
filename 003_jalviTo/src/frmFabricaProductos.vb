''' <summary>
''' Windows Forms window that closes itself whenever btnCerrar is clicked.
''' </summary>
Public Class frmFabricaProductos

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
