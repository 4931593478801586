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

    ''' <summary>A user who is a seller with a monthly goal sees how far along it is on entering.</summary>
    Private Sub fnAlertaMetaVendedor()
        Dim idComisionista As Integer = CInt(Val(DatosUsuario.idVendedor))
        If idComisionista = 0 OrElse CDbl(If(fnEjecutaINV("SELECT ISNULL(Meta,0) FROM Comisionista WHERE idComisionista = @id", "@id", idComisionista), 0)) <= 0 Then Exit Sub
        Dim alerta As New frmComisionistaAlerta(idComisionista)
        alerta.MdiParent = Me
        alerta.Show()
    End Sub

End Class
