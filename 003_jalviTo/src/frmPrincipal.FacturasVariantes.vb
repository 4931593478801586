Partial Class frmPrincipal

    ' Invoice variants' menu item that had no handler: the GAS bulk invoice.

    Private Sub rmenuFacturaMasivaGAS_Click(sender As Object, e As EventArgs) Handles rmenuFacturaMasivaGAS.Click
        frmFacturaMasivaGAS.MdiParent = Me
        frmFacturaMasivaGAS.BringToFront()
        frmFacturaMasivaGAS.Show()
    End Sub

End Class
