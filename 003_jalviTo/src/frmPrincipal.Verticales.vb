Partial Class frmPrincipal

    ' Menu items of the industry modules (gym, vehicle checks, pharmacy, works, annual rent) that had no handler.

    Private Sub rmenuGYM_Click(sender As Object, e As EventArgs) Handles rmenuGYM.Click
        frmReporteGYMProximosVencer.MdiParent = Me
        frmReporteGYMProximosVencer.BringToFront()
        frmReporteGYMProximosVencer.Show()
    End Sub

    Private Sub rmenuVehicularHologramas_Click(sender As Object, e As EventArgs) Handles rmenuVehicularHologramas.Click
        frmVehicularHologramaFolios.MdiParent = Me
        frmVehicularHologramaFolios.BringToFront()
        frmVehicularHologramaFolios.Show()
    End Sub

    Private Sub rmenuVehicularReportes_Click(sender As Object, e As EventArgs) Handles rmenuVehicularReportes.Click
        frmVehicularReportes.MdiParent = Me
        frmVehicularReportes.BringToFront()
        frmVehicularReportes.Show()
    End Sub

    Private Sub rmenuCatalogoDoctores_Click(sender As Object, e As EventArgs) Handles rmenuCatalogoDoctores.Click
        frmDoctores.MdiParent = Me
        frmDoctores.BringToFront()
        frmDoctores.Show()
    End Sub

    Private Sub rmenuMedicamentoReceta_Click(sender As Object, e As EventArgs) Handles rmenuMedicamentoReceta.Click
        frmReportMedicamentoReceta.MdiParent = Me
        frmReportMedicamentoReceta.BringToFront()
        frmReportMedicamentoReceta.Show()
    End Sub

    Private Sub rmenuObraReporteReporte1_Click(sender As Object, e As EventArgs) Handles rmenuObraReporteReporte1.Click
        frmReporteObrasPresupuestos.MdiParent = Me
        frmReporteObrasPresupuestos.BringToFront()
        frmReporteObrasPresupuestos.Show()
    End Sub

    Private Sub rmenuRentaAnualProximasVencer_Click(sender As Object, e As EventArgs) Handles rmenuRentaAnualProximasVencer.Click
        frmReporteContratosProximosVencer.MdiParent = Me
        frmReporteContratosProximosVencer.BringToFront()
        frmReporteContratosProximosVencer.Show()
    End Sub

    ''' <summary>The document search, whose Obra button moves the chosen document to another works.</summary>
    Private Sub rmenuObraAsignarObra_Click(sender As Object, e As EventArgs) Handles rmenuObraAsignarObra.Click
        Using frmBuscar As New frmBuscarFactura33
            frmBuscar.StartPosition = FormStartPosition.CenterScreen
            frmBuscar.ShowDialog()
        End Using
    End Sub

    Private Sub RadMenuItemClientePoliza_Click(sender As Object, e As EventArgs) Handles RadMenuItemClientePoliza.Click
        frmPolizasCliente.MdiParent = Me
        frmPolizasCliente.BringToFront()
        frmPolizasCliente.Show()
    End Sub

End Class
