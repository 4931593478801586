Partial Class frmPrincipal

    ' Purchases menu item that had no handler: the monthly purchases report.

    Private Sub rmenuProveedoresComprasMensuales_Click(sender As Object, e As EventArgs) Handles rmenuProveedoresComprasMensuales.Click
        frmReporteComprasMensuales.MdiParent = Me
        frmReporteComprasMensuales.BringToFront()
        frmReporteComprasMensuales.Show()
    End Sub

    ' Inventory reports: the kardex of every movement (its print opens on its own, as the
    ' sales statistics do) and the monthly inventory for accounting.

    Private Sub RadMenuItem75_Click(sender As Object, e As EventArgs) Handles RadMenuItem75.Click
        Dim frmKardex As New frmImprimirReporteInventariosInventarioKardex
        frmKardex.StartPosition = FormStartPosition.CenterScreen
        frmKardex.ShowDialog()
    End Sub

    Private Sub RadMenuItem94_Click(sender As Object, e As EventArgs) Handles RadMenuItem94.Click
        frmReporteContabilidadInventarios.MdiParent = Me
        frmReporteContabilidadInventarios.BringToFront()
        frmReporteContabilidadInventarios.Show()
    End Sub

End Class
