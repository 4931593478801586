Partial Class frmPrincipal

    ' Purchases menu item that had no handler: the monthly purchases report.

    Private Sub rmenuProveedoresComprasMensuales_Click(sender As Object, e As EventArgs) Handles rmenuProveedoresComprasMensuales.Click
        frmReporteComprasMensuales.MdiParent = Me
        frmReporteComprasMensuales.BringToFront()
        frmReporteComprasMensuales.Show()
    End Sub

End Class
