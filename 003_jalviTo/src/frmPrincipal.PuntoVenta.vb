Imports ClassDatos

''' <summary>Los puntos del menú de punto de venta que abren el comandero y los tickets.</summary>
Partial Public Class frmPrincipal

    ''' <summary>El mesero teclea su número y entra a sus zonas y mesas con sus permisos.</summary>
    Private Sub rmenuComandero_Click(sender As Object, e As EventArgs) Handles rmenuComandero.Click
        Dim vNumero As String = InputBox("Número de mesero", "Comandero")
        If vNumero = "" Then Exit Sub
        Dim vMesero As DataTable = fnConsultaINV("Select idMesero, Nombre from RestaurantMeseros where isnull(Estatus,'A') = 'A' and idMesero = @idMesero", "@idMesero", CInt(Val(vNumero)))
        If vMesero.Rows.Count = 0 Then
            datos.ShowErrorMessage("Mesero no existe.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        fnDatosMesero(vMesero.Rows(0)("idMesero"))
        Dim frm As New frmZonasMesas(CInt(vMesero.Rows(0)("idMesero")), vMesero.Rows(0)("Nombre").ToString)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    Private Sub rmenuTickets_Click(sender As Object, e As EventArgs) Handles rmenuTickets.Click
        frmReporteTicketReimprimir.MdiParent = Me
        frmReporteTicketReimprimir.BringToFront()
        frmReporteTicketReimprimir.Show()
    End Sub
End Class
