' Handles the configuration form's buttons for previewing a purchase print format, setting up FTP
' for a cloud database, and naming point-of-sale tabs. The preview picks a report from the
' selected format value and shows it for the latest purchase. The cloud-database choice shows or
' hides the FTP button, except while the cargando flag is set. Each dialog opens modally and
' centered.
Imports ClassDatos

Partial Public Class frmContaConfiguracion
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents btnConfigurarFTP As Telerik.WinControls.UI.RadButton
    Public WithEvents cbBaseDatosNube As System.Windows.Forms.ComboBox
    Public WithEvents cbFormatoCompra As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' While True, selection changes in the cloud-database combo leave the FTP button's visibility
    ''' as it is.
    ''' </summary>
    Private cargando As Boolean

    Private Sub btnFormatoCompra_Click(sender As Object, e As EventArgs) Handles btnFormatoCompra.Click
        Dim frm As frmVistaPreviaFormatoCompra
        Dim idCompra As Integer
        Dim ReporteImp As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim Formato As Double

        ' Val turns the selected value into a number. 0 picks crCompra, 1 picks crCompraTicket, 2
        ' picks crCompraConImpuestos, and any other value falls back to crCompra.
        Formato = Val(cbFormatoCompra.SelectedValue)
        If Formato = 0 Then
            ReporteImp = New crCompra
        ElseIf Formato = 1 Then
            ReporteImp = New crCompraTicket
        ElseIf Formato = 2 Then
            ReporteImp = New crCompraConImpuestos
        Else
            ReporteImp = New crCompra
        End If

        idCompra = Me.fnDameUltimoidCompra()
        ' A result of 0 means there is no purchase to preview, so an error message is shown
        ' instead.
        If idCompra = 0 Then
            datos.ShowErrorMessage("Debe crear al menos una Compra para visualizar los formatos", DatosEmpresa.Nombre)
        Else
            frm = New frmVistaPreviaFormatoCompra(idCompra, ReporteImp)
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            frm.Dispose()
            frm = Nothing
        End If
        ' The report is disposed on both branches, after any preview has closed.
        ReporteImp.Dispose()
    End Sub

    Private Sub cbBaseDatosNube_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBaseDatosNube.SelectedIndexChanged
        If Not cargando Then
            If cbBaseDatosNube.SelectedValue = 0 Then
                Me.btnConfigurarFTP.Visible = False
            Else
                Me.btnConfigurarFTP.Visible = True
            End If
        End If
    End Sub

    Private Sub btnConfigurarFTP_Click(sender As Object, e As EventArgs) Handles btnConfigurarFTP.Click
        ' The button can still be clicked while the cloud value is 0, so the choice is checked
        ' again here.
        If cbBaseDatosNube.SelectedValue = 0 Then
            datos.ShowErrorMessage("Debe configurar base de datos en la nube en SI.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        Dim fg = New frmConfigurarFTP()
        fg.StartPosition = FormStartPosition.CenterScreen
        fg.ShowDialog()
        fg.Dispose()
        fg = Nothing
        GC.Collect()
        ' Runs after the dialog closes, with the current company's id.
        fnDatosEmpresaFTP(CInt(DatosEmpresa.idEmpresa))

    End Sub

    ''' <summary>
    ''' Names the point-of-sale tabs: as many as the tickets the configuration opens at once.
    ''' </summary>
    Private Sub btnNombrePestanaPtoventa_Click(sender As Object, e As EventArgs) Handles btnNombrePestanaPtoventa.Click
        ' An empty or non-numeric count gives Val 0, and Math.Max raises it to 1. For example, "3"
        ' opens 3 tab names and "" opens 1.
        Dim frm As New frmNombrePestanaPuntoventa(Math.Max(1, CInt(Val(txtCantidadTickets.Text))))
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

End Class
