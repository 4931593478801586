Partial Class frmPrincipal

    ' Sales agents' menu items that had no handler: the agent's panel and the two agent reports.

    Private Sub rmenuComisionistaPanel_Click(sender As Object, e As EventArgs) Handles rmenuComisionistaPanel.Click
        frmComisionistaPanel.MdiParent = Me
        frmComisionistaPanel.BringToFront()
        frmComisionistaPanel.Show()
    End Sub

    Private Sub rmenuReportesVendedorComisionFamilia_Click(sender As Object, e As EventArgs) Handles rmenuReportesVendedorComisionFamilia.Click
        frmReporteVendedorComisionesFamilia.MdiParent = Me
        frmReporteVendedorComisionesFamilia.BringToFront()
        frmReporteVendedorComisionesFamilia.Show()
    End Sub

    Private Sub rmenuVendedoresProductosComision_Click(sender As Object, e As EventArgs) Handles rmenuVendedoresProductosComision.Click
        frmReporteProductosConComision.MdiParent = Me
        frmReporteProductosConComision.BringToFront()
        frmReporteProductosConComision.Show()
    End Sub

End Class
