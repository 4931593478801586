' Fills the cbAlmacen and cbTipoProducto combo boxes on load and, on send, opens
' frmImprimirInventarioconExistencias modally with the two selected values.
Imports System.Data.SqlClient
Imports ClassDatos.SqlHelper

Public Class frmInventarioConExistencias


    Private Sub frmInventarioConExistencias_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillAlmacenes(Me.cbAlmacen)
        FillTipoProducto(Me.cbTipoProducto)
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click

        ' Arguments go product type first, then warehouse value.
        Dim frm As New frmImprimirInventarioconExistencias(CStr(Me.cbTipoProducto.SelectedValue), CStr(Me.cbAlmacen.SelectedValue))
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here once
        ' the dialog returns.
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub
End Class
